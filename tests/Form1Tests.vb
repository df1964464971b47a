Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Mono.Data.Sqlite
Imports Xunit

' Form1 as the program shows it, over a fresh database of two sales for each test.
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As Form1
    Private ReadOnly database As String
    ''' <summary>
    ''' Holds the text of each message box the timer has closed, in order, so tests can assert on
    ''' it.
    ''' </summary>
    Private ReadOnly messages As New List(Of String)
    ''' <summary>
    ''' A Windows Forms timer ticks on the UI thread, so it still fires while a MsgBox call waits in
    ''' its modal loop.
    ''' </summary>
    Private WithEvents messageCloser As New Timer() With {.Interval = 50}

    Public Sub New()
        ' Each test gets its own empty folder, so no database from an earlier test is reused.
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        ' This must be set before Form1 is built, because the connection resolves |DataDirectory|
        ' when it is constructed.
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        database = Path.Combine(folder, "SALEDETAIL.accdb")
        form = New Form1()
        ' The two sales go in before Show, so the first fill sees them; AMOUNT is QTY times RATE,
        ' e.g. 3 × 2.5 = 7.5.
        RunSql("INSERT INTO SALE (SRNO, CUSTNAME, SDATE, ITEM, QTY, RATE, AMOUNT) VALUES " &
            "(101, 'RAVI', '15/12/2026', 'PEN', 3, 2.5, 7.5), (102, 'ASHA', '16/12/2026', 'ERASER', 2, 1.25, 2.5)")
        form.Show()
        Application.DoEvents()
        messageCloser.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        messageCloser.Dispose()
        form.Dispose()
    End Sub

    ' MsgBox waits for its box to close: note what each says and close it.
    Private Sub CloseMessages() Handles messageCloser.Tick
        ' Every open form other than the one under test is taken for a message box; ToList copies
        ' the list because Close removes forms from OpenForms.
        For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot form).ToList()
            messages.Add(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
            box.Close()
        Next
    End Sub

    ''' <summary>
    ''' Writes straight to the database file on its own connection, which the Using block closes;
    ''' the form sees the change only when it next reads.
    ''' </summary>
    Private Sub RunSql(sql As String)
        Using connection As New SqliteConnection("Data Source=" & database)
            connection.Open()
            Call New SqliteCommand(sql, connection).ExecuteNonQuery()
        End Using
    End Sub

    Private Function Box(name As String) As Control
        Return form.Controls(name)
    End Function

    Private Sub Click(name As String)
        CType(Box(name), Button).PerformClick()
        ' Lets the click's effects and any message box be processed before the test checks them.
        Application.DoEvents()
    End Sub

    ' Types the number into SRNO and leaves the box, as Tab does.
    Private Sub LookUp(srno As String)
        Box("TextBoxSRNO").Focus()
        Box("TextBoxSRNO").Text = srno
        Application.DoEvents()
        ' Moving focus away from SRNO raises its Leave event, which does the lookup.
        Box("TextBoxCUSTNAME").Focus()
        Application.DoEvents()
    End Sub

    Private Function Navigator() As BindingNavigator
        Return Box("BindingNavigator1")
    End Function

    Private Sub FillSale(customer As String, item As String)
        Box("TextBoxCUSTNAME").Text = customer
        Box("TextBoxSDATE").Text = "17/12/2026"
        Box("ComboBoxITEM").Text = item
        Box("TextBoxQTY").Text = "4"
        Box("TextBoxRATE").Text = "3"
        ' The amount matches the quantity times the rate: 4 × 3 = 12.
        Box("TextBoxAMOUNT").Text = "12"
    End Sub

    <Fact>
    Public Sub StartLoadsItemsAndSales()
        ' The test inserts none of these four items; they come with the new database, in stored
        ' order, and the combo box lists them as DataRowView rows.
        Assert.Equal({"PEN", "PENCIL", "NOTEBOOK", "ERASER"}, CType(Box("ComboBoxITEM"), ComboBox).Items.Cast(Of DataRowView)().Select(Function(r) r("ITEM")))
        Assert.Equal("of 2", Navigator().CountItem.Text)
        Assert.Equal("101", Navigator().Text)
    End Sub

    <Fact>
    Public Sub NavigatorMovesOverTheSalesAndAddsAndRemovesRows()
        Navigator().MoveNextItem.PerformClick()
        Assert.Equal("102", Navigator().Text)
        Navigator().AddNewItem.PerformClick()
        Assert.Equal("of 3", Navigator().CountItem.Text)
        Navigator().DeleteItem.PerformClick()
        Navigator().MoveFirstItem.PerformClick()
        Assert.Equal("of 2", Navigator().CountItem.Text)
        Assert.Equal("101", Navigator().Text)
    End Sub

    <Fact>
    Public Sub LookUpFillsTheBoxesFromTheSale()
        Dim boxes = {"TextBoxCUSTNAME", "TextBoxSDATE", "ComboBoxITEM", "TextBoxQTY", "TextBoxRATE", "TextBoxAMOUNT"}
        ' Spaces around the number still find sale 102; RATE and AMOUNT show as 1.25 and 2.5.
        LookUp(" 102 ")
        Assert.Equal({"ASHA", "16/12/2026", "ERASER", "2", "1.25", "2.5"}, boxes.Select(Function(n) Box(n).Text))
        ' A sale with empty columns empties their boxes.
        RunSql("UPDATE SALE SET CUSTNAME = NULL, SDATE = NULL, ITEM = NULL, QTY = NULL, RATE = NULL, AMOUNT = NULL WHERE SRNO = 102")
        LookUp("102")
        Assert.All(boxes, Sub(n) Assert.Equal("", Box(n).Text))
        Assert.Empty(messages)
    End Sub

    <Fact>
    Public Sub LookUpOfAnUnknownSrnoSaysSoAndKeepsTheCursor()
        LookUp("999")
        Assert.Equal({"SRNO NOT FOUND"}, messages)
        ' After the message, the cursor stays in SRNO for another try.
        Assert.Same(Box("TextBoxSRNO"), form.ActiveControl)
    End Sub

    <Fact>
    Public Sub LeavingTheEmptySrnoLooksNothingUp()
        LookUp("")
        Assert.Empty(messages)
    End Sub

    <Fact>
    Public Sub AddEmptiesTheBoxesAndSaveStoresTheSale()
        LookUp("101")
        Click("BtnAdd")
        Assert.Same(Box("TextBoxSRNO"), form.ActiveControl)
        ' All seven boxes are emptied, SRNO included.
        Assert.All({"TextBoxSRNO", "TextBoxCUSTNAME", "TextBoxSDATE", "ComboBoxITEM", "TextBoxQTY", "TextBoxRATE", "TextBoxAMOUNT"}, Sub(n) Assert.Equal("", Box(n).Text))
        LookUp("103")
        FillSale("MEENA", "NOTEBOOK")
        Click("BtnSave")
        Assert.Equal("of 3", Navigator().CountItem.Text)
        ' Sale 101 still holds RAVI, so Add and Save wrote a new sale instead of changing the one
        ' shown.
        LookUp("101")
        Assert.Equal("RAVI", Box("TextBoxCUSTNAME").Text)
        LookUp("103")
        Assert.Equal("MEENA", Box("TextBoxCUSTNAME").Text)
        Assert.Equal("NOTEBOOK", Box("ComboBoxITEM").Text)
        Assert.Empty(messages)
    End Sub

    <Fact>
    Public Sub EditChangesTheSaleShown()
        LookUp("101")
        FillSale("RAVI KUMAR", "PENCIL")
        Click("BtnEdit")
        ' Looking up another sale and then 101 again reloads it, so the check reads what Edit
        ' stored, and the count stays at 2.
        LookUp("102")
        LookUp("101")
        Assert.Equal("RAVI KUMAR", Box("TextBoxCUSTNAME").Text)
        Assert.Equal("PENCIL", Box("ComboBoxITEM").Text)
        Assert.Equal("of 2", Navigator().CountItem.Text)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSaleShown()
        LookUp("101")
        Click("BtnDelete")
        Assert.Equal("", Box("TextBoxCUSTNAME").Text)
        ' The deleted sale drops out of the count, and a later look-up reports it missing.
        Assert.Equal("of 1", Navigator().CountItem.Text)
        LookUp("101")
        Assert.Equal({"SRNO NOT FOUND"}, messages)
    End Sub

    <Fact>
    Public Sub ExitClosesTheForm()
        Click("BtnExit")
        ' Exit closes the form, which disposes it.
        Assert.True(form.IsDisposed)
    End Sub
End Class
