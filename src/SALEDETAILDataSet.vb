Imports System.Data.OleDb

''' <summary>
''' Holds SALE and ITEMTABLE as public fields, with their columns declared in code rather than read
''' from the database.
''' </summary>
Public Class SALEDETAILDataSet
    Inherits DataSet

    Public ReadOnly SALE As New DataTable("SALE")
    Public ReadOnly ITEMTABLE As New DataTable("ITEMTABLE")

    Public Sub New()
        ' TextBoxSRNO_Leave reads SELECT * FROM SALE by position: keep this column order.
        SALE.Columns.Add("ID", GetType(Integer))
        SALE.Columns.Add("SRNO", GetType(Integer))
        SALE.Columns.Add("CUSTNAME", GetType(String))
        SALE.Columns.Add("SDATE", GetType(String))
        SALE.Columns.Add("ITEM", GetType(String))
        SALE.Columns.Add("QTY", GetType(Integer))
        SALE.Columns.Add("RATE", GetType(Decimal))
        SALE.Columns.Add("AMOUNT", GetType(Decimal))
        ITEMTABLE.Columns.Add("ID", GetType(Integer))
        ITEMTABLE.Columns.Add("ITEM", GetType(String))
        Tables.Add(SALE)
        Tables.Add(ITEMTABLE)
    End Sub
End Class

Namespace SALEDETAILDataSetTableAdapters
    ''' <summary>
    ''' Each subclass supplies only a table name; Fill reads every column and row of that table into
    ''' the given DataTable and returns the number of rows added.
    ''' </summary>
    Public MustInherit Class TableAdapter
        Public Property ClearBeforeFill As Boolean
        Private ReadOnly tableName As String

        Protected Sub New(tableName As String)
            Me.tableName = tableName
        End Sub

        Public Function Fill(dataTable As DataTable) As Integer
            ' Without ClearBeforeFill, rows are added to what the table already holds; no primary
            ' key is set here, so filling two sales twice leaves four rows.
            If ClearBeforeFill Then dataTable.Clear()
            ' A new connection is made for each call and left closed: the adapter's Fill opens it
            ' and closes it again itself.
            Dim connection As New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\SALEDETAIL.accdb")
            Return New OleDbDataAdapter("SELECT * FROM " & tableName, connection).Fill(dataTable)
        End Function
    End Class

    Public Class SALETableAdapter
        Inherits TableAdapter

        Public Sub New()
            MyBase.New("SALE")
        End Sub
    End Class

    Public Class ITEMTABLETableAdapter
        Inherits TableAdapter

        Public Sub New()
            MyBase.New("ITEMTABLE")
        End Sub
    End Class
End Namespace
