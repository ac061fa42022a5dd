' Stand-in for DataTableExtensions.AsDataView, which Mono's System.Data.DataSetExtensions refuses
' with PlatformNotSupportedException. Being in the program's root namespace, it is found before
' the imported one. Compiled into the program only when not building on Windows.
Imports System.Reflection
Imports System.Runtime.CompilerServices

Module DataRowQueryView

    ''' <summary>
    ''' A view of the query's rows in the query's order, copied into a table with the source
    ''' table's columns, so an empty result still shows its columns.
    ''' </summary>
    <Extension()>
    Public Function AsDataView(Of T As DataRow)(ByVal source As EnumerableRowCollection(Of T)) As DataView
        Dim tableProperty As PropertyInfo = GetType(EnumerableRowCollection).GetProperty("Table", BindingFlags.Instance Or BindingFlags.NonPublic)
        Dim result As DataTable = CType(tableProperty.GetValue(source), DataTable).Clone()
        For Each row As T In source
            result.ImportRow(row)
        Next
        Return result.DefaultView
    End Function
End Module
