''' <summary>
''' Extension functions that flatten ListView collections into plain string lists. One collects each
''' column header's caption and the other each subitem's text, both in collection order. A row's
''' values can therefore be paired by index with the header list.
''' </summary>
Module ExtensionMethods

    <System.Runtime.CompilerServices.Extension()> _
    Public Function ToListOfString(ByVal columnHeaderCollection As System.Windows.Forms.ListView.ColumnHeaderCollection) As System.Collections.Generic.List(Of String)
        Dim result As New System.Collections.Generic.List(Of String)
        For Each _ColumnHeader As System.Windows.Forms.ColumnHeader In columnHeaderCollection
            result.Add(_ColumnHeader.Text)
        Next
        Return result
    End Function

    <System.Runtime.CompilerServices.Extension()> _
    Public Function ToListOfString(ByVal subItemCollection As System.Windows.Forms.ListViewItem.ListViewSubItemCollection) As System.Collections.Generic.List(Of String)
        Dim result As New System.Collections.Generic.List(Of String)
        ' SubItems always starts with the item's own text, so that text lands at index 0.
        For Each _ViewItem As System.Windows.Forms.ListViewItem.ListViewSubItem In subItemCollection
            result.Add(_ViewItem.Text)
        Next
        Return result
    End Function

End Module
