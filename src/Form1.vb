Imports System.Data.OleDb

Public Class Form1
    Dim objConnection As New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;" & "Data Source=|DataDirectory|\SALEDETAIL.accdb")
    Dim blnNewSale As Boolean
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
        If Trim(TextBoxSRNO.Text) = "" Or blnNewSale Then Exit Sub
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
            ' changes which value fills each box. An empty (null) column leaves its box empty.
            TextBoxCUSTNAME.Text = objResultTable.Rows(0).Item(2) & ""
            TextBoxSDATE.Text = objResultTable.Rows(0).Item(3) & ""
            ComboBoxITEM.Text = objResultTable.Rows(0).Item(4) & ""
            TextBoxQTY.Text = objResultTable.Rows(0).Item(5) & ""
            TextBoxRATE.Text = objResultTable.Rows(0).Item(6) & ""
            TextBoxAMOUNT.Text = objResultTable.Rows(0).Item(7) & ""
        Else
            MsgBox("SRNO NOT FOUND")
            ' Selecting the text lets the user type a new number straight over the one not found.
            ' Focus may not be set inside Leave, so it goes back once the move away has ended.
            BeginInvoke(New System.Windows.Forms.MethodInvoker(AddressOf TextBoxSRNO.Focus))
            TextBoxSRNO.SelectAll()
        End If
    End Sub

    Sub ClearBoxes()
        TextBoxSRNO.Clear()
        TextBoxCUSTNAME.Clear()
        TextBoxSDATE.Clear()
        ComboBoxITEM.Text = ""
        TextBoxQTY.Clear()
        TextBoxRATE.Clear()
        TextBoxAMOUNT.Clear()
    End Sub

    ' Adds the values of the boxes after SRNO, in the order of SALE's columns.
    Sub AddSaleValues(objCommand As OleDbCommand)
        objCommand.Parameters.AddWithValue("CUSTNAME", TextBoxCUSTNAME.Text)
        objCommand.Parameters.AddWithValue("SDATE", TextBoxSDATE.Text)
        objCommand.Parameters.AddWithValue("ITEM", ComboBoxITEM.Text)
        objCommand.Parameters.AddWithValue("QTY", TextBoxQTY.Text)
        objCommand.Parameters.AddWithValue("RATE", TextBoxRATE.Text)
        objCommand.Parameters.AddWithValue("AMOUNT", TextBoxAMOUNT.Text)
    End Sub

    ' Runs the command, then fills SALE again so that the navigator follows the database.
    Sub RunCommand(objCommand As OleDbCommand)
        objConnection.Open()
        Try
            objCommand.ExecuteNonQuery()
        Finally
            ' A command that fails must not leave the connection open for the next one.
            objConnection.Close()
        End Try
        Me.SALETableAdapter.Fill(Me.SALEDETAILDataSet.SALE)
    End Sub

    Private Sub BtnAdd_Click(sender As System.Object, e As System.EventArgs) Handles BtnAdd.Click
        ClearBoxes()
        blnNewSale = True
        TextBoxSRNO.Focus()
    End Sub

    Private Sub BtnSave_Click(sender As System.Object, e As System.EventArgs) Handles BtnSave.Click
        Dim objCommand As OleDbCommand = New OleDbCommand("INSERT INTO SALE (SRNO, CUSTNAME, SDATE, ITEM, QTY, RATE, AMOUNT) VALUES (?, ?, ?, ?, ?, ?, ?)", objConnection)
        objCommand.Parameters.AddWithValue("SRNO", Trim(TextBoxSRNO.Text))
        AddSaleValues(objCommand)
        RunCommand(objCommand)
        blnNewSale = False
    End Sub

    Private Sub BtnEdit_Click(sender As System.Object, e As System.EventArgs) Handles BtnEdit.Click
        Dim objCommand As OleDbCommand = New OleDbCommand("UPDATE SALE SET CUSTNAME = ?, SDATE = ?, ITEM = ?, QTY = ?, RATE = ?, AMOUNT = ? WHERE SRNO = ?", objConnection)
        AddSaleValues(objCommand)
        objCommand.Parameters.AddWithValue("SRNO", Trim(TextBoxSRNO.Text))
        RunCommand(objCommand)
    End Sub

    Private Sub BtnDelete_Click(sender As System.Object, e As System.EventArgs) Handles BtnDelete.Click
        Dim objCommand As OleDbCommand = New OleDbCommand("DELETE FROM SALE WHERE SRNO = ?", objConnection)
        objCommand.Parameters.AddWithValue("SRNO", Trim(TextBoxSRNO.Text))
        RunCommand(objCommand)
        ClearBoxes()
    End Sub

    Private Sub BtnExit_Click(sender As System.Object, e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    Private Sub TextBoxSRNO_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBoxSRNO.TextChanged

    End Sub
End Class
