Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents btn97 As System.Windows.Forms.Button
    Friend WithEvents btn96 As System.Windows.Forms.Button
    Friend WithEvents btn95 As System.Windows.Forms.Button
    Friend WithEvents btn94 As System.Windows.Forms.Button
    Friend WithEvents btn93 As System.Windows.Forms.Button
    Friend WithEvents btn92 As System.Windows.Forms.Button
    Friend WithEvents btn91 As System.Windows.Forms.Button
    Friend WithEvents grb9 As System.Windows.Forms.GroupBox
    Friend WithEvents btn90 As System.Windows.Forms.Button
    Friend WithEvents btn89 As System.Windows.Forms.Button
    Friend WithEvents btn88 As System.Windows.Forms.Button
    Friend WithEvents btn87 As System.Windows.Forms.Button
    Friend WithEvents btn86 As System.Windows.Forms.Button
    Friend WithEvents btn85 As System.Windows.Forms.Button
    Friend WithEvents btn84 As System.Windows.Forms.Button
    Friend WithEvents btn83 As System.Windows.Forms.Button
    Friend WithEvents btn82 As System.Windows.Forms.Button
    Friend WithEvents btn81 As System.Windows.Forms.Button
    Friend WithEvents grb8 As System.Windows.Forms.GroupBox
    Friend WithEvents btn80 As System.Windows.Forms.Button
    Friend WithEvents btn79 As System.Windows.Forms.Button
    Friend WithEvents btn78 As System.Windows.Forms.Button
    Friend WithEvents btn77 As System.Windows.Forms.Button
    Friend WithEvents btn76 As System.Windows.Forms.Button
    Friend WithEvents btn75 As System.Windows.Forms.Button
    Friend WithEvents btn74 As System.Windows.Forms.Button
    Friend WithEvents btn73 As System.Windows.Forms.Button
    Friend WithEvents btn72 As System.Windows.Forms.Button
    Friend WithEvents btn71 As System.Windows.Forms.Button
    Friend WithEvents grb7 As System.Windows.Forms.GroupBox
    Friend WithEvents btn70 As System.Windows.Forms.Button
    Friend WithEvents btn69 As System.Windows.Forms.Button
    Friend WithEvents btn68 As System.Windows.Forms.Button
    Friend WithEvents btn67 As System.Windows.Forms.Button
    Friend WithEvents btn66 As System.Windows.Forms.Button
    Friend WithEvents btn65 As System.Windows.Forms.Button
    Friend WithEvents btn64 As System.Windows.Forms.Button
    Friend WithEvents btn63 As System.Windows.Forms.Button
    Friend WithEvents btn62 As System.Windows.Forms.Button
    Friend WithEvents btn61 As System.Windows.Forms.Button
    Friend WithEvents grb6 As System.Windows.Forms.GroupBox
    Friend WithEvents btn60 As System.Windows.Forms.Button
    Friend WithEvents btn59 As System.Windows.Forms.Button
    Friend WithEvents btn58 As System.Windows.Forms.Button
    Friend WithEvents btn57 As System.Windows.Forms.Button
    Friend WithEvents btn56 As System.Windows.Forms.Button
    Friend WithEvents btn55 As System.Windows.Forms.Button
    Friend WithEvents btn54 As System.Windows.Forms.Button
    Friend WithEvents btn53 As System.Windows.Forms.Button
    Friend WithEvents btn52 As System.Windows.Forms.Button
    Friend WithEvents btn51 As System.Windows.Forms.Button
    Friend WithEvents grb5 As System.Windows.Forms.GroupBox
    Friend WithEvents btn50 As System.Windows.Forms.Button
    Friend WithEvents btn49 As System.Windows.Forms.Button
    Friend WithEvents btn48 As System.Windows.Forms.Button
    Friend WithEvents btnLoad As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnMokuji6 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents btnPageSetUp As System.Windows.Forms.Button
    Friend WithEvents btnPreview As System.Windows.Forms.Button
    Friend WithEvents btn47 As System.Windows.Forms.Button
    Friend WithEvents btn46 As System.Windows.Forms.Button
    Friend WithEvents btn45 As System.Windows.Forms.Button
    Friend WithEvents btn44 As System.Windows.Forms.Button
    Friend WithEvents btn43 As System.Windows.Forms.Button
    Friend WithEvents btn42 As System.Windows.Forms.Button
    Friend WithEvents btn41 As System.Windows.Forms.Button
    Friend WithEvents grb4 As System.Windows.Forms.GroupBox
    Friend WithEvents btn40 As System.Windows.Forms.Button
    Friend WithEvents btn39 As System.Windows.Forms.Button
    Friend WithEvents btn38 As System.Windows.Forms.Button
    Friend WithEvents btn37 As System.Windows.Forms.Button
    Friend WithEvents btn36 As System.Windows.Forms.Button
    Friend WithEvents btn35 As System.Windows.Forms.Button
    Friend WithEvents btn34 As System.Windows.Forms.Button
    Friend WithEvents btn33 As System.Windows.Forms.Button
    Friend WithEvents btn32 As System.Windows.Forms.Button
    Friend WithEvents btn31 As System.Windows.Forms.Button
    Friend WithEvents grb3 As System.Windows.Forms.GroupBox
    Friend WithEvents btn30 As System.Windows.Forms.Button
    Friend WithEvents btn29 As System.Windows.Forms.Button
    Friend WithEvents btn28 As System.Windows.Forms.Button
    Friend WithEvents btn27 As System.Windows.Forms.Button
    Friend WithEvents btn26 As System.Windows.Forms.Button
    Friend WithEvents btn25 As System.Windows.Forms.Button
    Friend WithEvents btn24 As System.Windows.Forms.Button
    Friend WithEvents btn23 As System.Windows.Forms.Button
    Friend WithEvents btn22 As System.Windows.Forms.Button
    Friend WithEvents btn21 As System.Windows.Forms.Button
    Friend WithEvents grb2 As System.Windows.Forms.GroupBox
    Friend WithEvents btn20 As System.Windows.Forms.Button
    Friend WithEvents btn19 As System.Windows.Forms.Button
    Friend WithEvents btn18 As System.Windows.Forms.Button
    Friend WithEvents btn17 As System.Windows.Forms.Button
    Friend WithEvents btn16 As System.Windows.Forms.Button
    Friend WithEvents btn15 As System.Windows.Forms.Button
    Friend WithEvents btn14 As System.Windows.Forms.Button
    Friend WithEvents btn13 As System.Windows.Forms.Button
    Friend WithEvents btn12 As System.Windows.Forms.Button
    Friend WithEvents btn11 As System.Windows.Forms.Button
    Friend WithEvents grb1 As System.Windows.Forms.GroupBox
    Friend WithEvents btn10 As System.Windows.Forms.Button
    Friend WithEvents btn9 As System.Windows.Forms.Button
    Friend WithEvents btn8 As System.Windows.Forms.Button
    Friend WithEvents btn7 As System.Windows.Forms.Button
    Friend WithEvents btn6 As System.Windows.Forms.Button
    Friend WithEvents btn5 As System.Windows.Forms.Button
    Friend WithEvents btn4 As System.Windows.Forms.Button
    Friend WithEvents btn3 As System.Windows.Forms.Button
    Friend WithEvents btn2 As System.Windows.Forms.Button
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents btnItem As System.Windows.Forms.Button
    Friend WithEvents pnlItem As System.Windows.Forms.Panel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lblItem8 As System.Windows.Forms.Label
    Friend WithEvents lblItem7 As System.Windows.Forms.Label
    Friend WithEvents lblItem6 As System.Windows.Forms.Label
    Friend WithEvents btnItemDelete As System.Windows.Forms.Button
    Friend WithEvents btnItemClose As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblItem5 As System.Windows.Forms.Label
    Friend WithEvents lblItem4 As System.Windows.Forms.Label
    Friend WithEvents lblItem3 As System.Windows.Forms.Label
    Friend WithEvents lblItem2 As System.Windows.Forms.Label
    Friend WithEvents lblItem1 As System.Windows.Forms.Label
    Friend WithEvents zg2 As ZedGraph.ZedGraphControl
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnGraph As System.Windows.Forms.Button

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
