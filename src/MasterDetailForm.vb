' On load, fills the Master table with ten rows and commits them, then adds ten Detail rows for
' each master, linking each through IdTestata to that master's ID. Whenever the master binding
' source's current item changes, pending master edits are ended and the detail binding source is
' filtered to rows whose IdTestata equals the current master's ID. The detail view therefore shows
' only the children of the selected master.
Imports System.Windows.Forms
Imports System.Data
Imports System.Data.Odbc
Imports System.Data.SqlTypes

Namespace MasterDetail
Public Class MasterDetailForm

    Private Sub BindingPositionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MasterBindingSource.PositionChanged

    End Sub

    Private Sub MasterDetailForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Row As DataRow
        Dim MasterRow As DataRow
        Dim DetailRow As DataRow
        Dim iMaster As Integer
        Dim iDetail As Integer


        ' Sequence Master
        For iMaster = 1 To 10
            Row = Me.DataSet1.Tables("Master").NewRow
            Row.Item("Descrizione") = "Master " & iMaster.ToString
            Me.DataSet1.Tables("Master").Rows.Add(Row)
        Next
        Me.DataSet1.Tables("Master").AcceptChanges()

        For Each MasterRow In Me.DataSet1.Tables("Master").Rows
            ' Detail
            For iDetail = 1 To 10
                DetailRow = Me.DataSet1.Tables("Detail").NewRow
                ' ID is never assigned in this method, so its value comes from the Master table's
                ' own column setup.
                DetailRow.Item("IdTestata") = MasterRow("ID")
                DetailRow.Item("Riga") = iDetail
                ' For example, master ID 3 and iDetail 2 give "Detail 3-2".
                DetailRow.Item("Descrizione") = "Detail " & MasterRow.Item("ID").ToString & "-" & iDetail.ToString
                Me.DataSet1.Tables("Detail").Rows.Add(DetailRow)
            Next
        Next

    End Sub

    Private Sub MasterBindingSource_CurrentItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MasterBindingSource.CurrentItemChanged
        Dim MasterRowView As DataRowView

        ' Ends any pending edit on the master before the detail filter is switched.
        Me.MasterBindingSource.EndEdit()


        MasterRowView = Me.MasterBindingSource.Current
        ' Current is Nothing when the master list is empty; the filter is then left unchanged.
        If MasterRowView IsNot Nothing Then
            ' For example, ID 3 gives the filter "IdTestata = 3".
            Me.DetailBindingSource.Filter = "IdTestata = " & MasterRowView.Item("ID").ToString()
        End If
    End Sub

    Private Sub DetailBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles DetailBindingSource.AddingNew
        MessageBox.Show("b")
    End Sub
End Class
End Namespace
