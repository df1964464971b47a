Imports System.Data.OleDb

Public Class Form1
    Dim objConnection As New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;" & "Data Source=|DataDirectory|\SALEDETAIL.accdb")
    Dim objDataAdapter As New OleDbDataAdapter("SELECT * FROM SALE", objConnection)
    Dim ObjDataTable As DataTable
    Dim objDataSet As DataSet
    Dim objDataView As DataView
    Sub FillDataSetAndView()

    End Sub
    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.ITEMTABLETableAdapter.Fill(Me.SALEDETAILDataSet.ITEMTABLE)
        Me.SALETableAdapter.Fill(Me.SALEDETAILDataSet.SALE)

    End Sub

    Private Sub TextBoxSRNO_Leave(sender As System.Object, e As System.EventArgs) Handles TextBoxSRNO.Leave
        ' OleDb matches "?" placeholders by position, not name, so parameters must be added in
        ' placeholder order.
        Dim objQuery As String = "Select * from SALE where SRNO = ?"
        Dim objCommand As OleDbCommand = New OleDbCommand(objQuery, objConnection)
        objCommand.Parameters.AddWithValue("SRNO", Trim(TextBoxSRNO.Text))
        Dim objResultTable As New DataTable()
        Dim objDataAdapter As New OleDbDataAdapter(objCommand)
        ' Fill opens and closes the connection itself when it is closed.
        objDataAdapter.Fill(objResultTable)

        ' To check if record exists and populate data on form.

        If objResultTable.Rows.Count <> 0 Then
            ' Values are read by column position from SELECT *, so reordering SALE's columns
            ' changes which value fills each box.
            TextBoxCUSTNAME.Text = objResultTable.Rows(0).Item(2)
            TextBoxSDATE.Text = objResultTable.Rows(0).Item(3)
            ComboBoxITEM.Text = objResultTable.Rows(0).Item(4)
            TextBoxQTY.Text = objResultTable.Rows(0).Item(5)
            TextBoxRATE.Text = objResultTable.Rows(0).Item(6)
            TextBoxAMOUNT.Text = objResultTable.Rows(0).Item(7)
        Else
            MsgBox("SRNO NOT FOUND")
            ' Selecting the text lets the user type a new number straight over the one not found.
            TextBoxSRNO.Focus()
            TextBoxSRNO.SelectAll()
        End If
    End Sub

    Private Sub TextBoxSRNO_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBoxSRNO.TextChanged

    End Sub
End Class
