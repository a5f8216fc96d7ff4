Option Strict Off
Option Explicit On

'''<summary>
'''Typed DataSet of SI_DB: the OrderInfo and Stock tables that the table adapters fill and update.
'''</summary>
Partial Public Class SI_DBDataSet
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.Tables.Add(New OrderInfoDataTable())
        Me.Tables.Add(New StockDataTable())
    End Sub
    
    '''<summary>
    '''The OrderInfo table, its columns as OrderInfoTableAdapter maps them.
    '''</summary>
    Partial Public Class OrderInfoDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("OrderInfo")
            Me.Columns.Add("OrderNo", GetType(String))
            Me.Columns.Add("OrderDate", GetType(String))
            Me.Columns.Add("OrderStatus", GetType(String))
            Me.Columns.Add("CustomerNo", GetType(String))
            Me.Columns.Add("CustomerName", GetType(String))
            Me.Columns.Add("SubTotal", GetType(Integer))
            Me.Columns.Add("TaxPerecentage", GetType(Double))
            Me.Columns.Add("TaxAmount", GetType(Integer))
            Me.Columns.Add("TotalAmount", GetType(Integer))
        End Sub
    End Class
    
    '''<summary>
    '''The Stock table, its columns as StockTableAdapter maps them.
    '''</summary>
    Partial Public Class StockDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("Stock")
            Me.Columns.Add("StockID", GetType(String))
            Me.Columns.Add("ProductCode", GetType(String))
            Me.Columns.Add("ProductName", GetType(String))
            Me.Columns.Add("Category", GetType(String))
            Me.Columns.Add("Weight", GetType(String))
            Me.Columns.Add("Stockdate", GetType(String))
            Me.Columns.Add("Cartons", GetType(Integer))
            Me.Columns.Add("Packets", GetType(Integer))
            Me.Columns.Add("TotalPackets", GetType(Integer))
        End Sub
    End Class
End Class
