Imports System.Windows.Forms

Public Module SupExtDataGrid

    ''' <summary>
    ''' Fills the grid with a row a pair: the key, then its value.
    ''' </summary>
    Public Sub FillFromDictionary(Grd As DataGridView, Dic As Dictionary(Of String, String))
        Call Grd.Columns.Clear()
        Call Grd.Columns.Add("Item", "Item")
        Call Grd.Columns.Add("Value", "Value")
        For Each Kvp As KeyValuePair(Of String, String) In Dic
            Call Grd.Rows.Add(Kvp.Key, Kvp.Value)
        Next
    End Sub

    ''' <summary>
    ''' Writes the grid as a table on the command line: the headers, then a line a row, each column
    ''' as wide as its widest cell.
    ''' </summary>
    Public Sub PromptOutput(Grd As DataGridView)
        Dim Rws As New List(Of String())
        Rws.Add(Grd.Columns.Cast(Of DataGridViewColumn).Select(Function(Col) Col.HeaderText).ToArray)
        For Each Row As DataGridViewRow In Grd.Rows
            If Not Row.IsNewRow Then Rws.Add(Row.Cells.Cast(Of DataGridViewCell).Select(Function(Cel) Convert.ToString(Cel.Value)).ToArray)
        Next
        Dim Wid As Integer() = Enumerable.Range(0, Grd.Columns.Count).Select(Function(Col) Rws.Max(Function(Rw) Rw(Col).Length)).ToArray
        For Each Rw As String() In Rws
            Call SupExtEditor.ActEdt.WriteMessage(vbLf & String.Join("  ", Rw.Select(Function(Txt, Col) Txt.PadRight(Wid(Col)))).TrimEnd)
        Next
    End Sub

End Module
