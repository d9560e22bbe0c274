''' <summary>
''' The typed DataSet that the TableAdapters fill and update: a table for each of them, with the
''' columns of its database table.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class 家計簿compactDBDataSet
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "家計簿compactDBDataSet"
        Me.Tables.Add(New ログインDataTable())
        Me.Tables.Add(New 通帳残高DataTable())
        Me.Tables.Add(New 引落金額DataTable())
        Me.Tables.Add(New 銀行DataTable())
        Me.Tables.Add(New 支出金額DataTable())
    End Sub

    Public Class ログインDataTable
        Inherits Global.System.Data.DataTable
        Public Sub New()
            MyBase.New("ログイン")
            Me.Columns.Add("開始日付", GetType(Date))
            Me.Columns.Add("期限日付", GetType(Date))
            Me.Columns.Add("ID", GetType(Short))
        End Sub
    End Class

    Public Class 通帳残高DataTable
        Inherits Global.System.Data.DataTable
        Public Sub New()
            MyBase.New("通帳残高")
            Me.Columns.Add("年", GetType(Integer))
            Me.Columns.Add("月", GetType(Integer))
            Me.Columns.Add("残高", GetType(Decimal))
            Me.Columns.Add("引出", GetType(Decimal))
            Me.Columns.Add("預入", GetType(Decimal))
            Me.Columns.Add("銀行コード", GetType(Integer))
        End Sub
    End Class

    Public Class 引落金額DataTable
        Inherits Global.System.Data.DataTable
        Public Sub New()
            MyBase.New("引落金額")
            Me.Columns.Add("支出コード", GetType(Integer))
            Me.Columns.Add("支出明細コード", GetType(Integer))
            Me.Columns.Add("年", GetType(Integer))
            Me.Columns.Add("月", GetType(Integer))
            Me.Columns.Add("日", GetType(Integer))
            Me.Columns.Add("引落金額", GetType(Decimal))
            Me.Columns.Add("銀行コード", GetType(Integer))
            Me.Columns.Add("no", GetType(Integer))
        End Sub
    End Class

    Public Class 銀行DataTable
        Inherits Global.System.Data.DataTable
        Public Sub New()
            MyBase.New("銀行")
            Me.Columns.Add("銀行コード", GetType(Integer))
            Me.Columns.Add("銀行名", GetType(String))
        End Sub
    End Class

    Public Class 支出金額DataTable
        Inherits Global.System.Data.DataTable
        Public Sub New()
            MyBase.New("支出金額")
            Me.Columns.Add("支出コード", GetType(Integer))
            Me.Columns.Add("支出明細コード", GetType(Integer))
            Me.Columns.Add("日付", GetType(Date))
            Me.Columns.Add("支出金額", GetType(Decimal))
            Me.Columns.Add("no", GetType(Integer))
            Me.Columns.Add("メモ", GetType(String))
        End Sub
    End Class
End Class
