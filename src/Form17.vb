''' <summary>
''' The trial notice that subLogin shows. Before the expiry it gives the end date and its button
''' returns Cancel; from the expiry on it says the trial is over and its button returns OK with
''' GetValue "ApplicationClose", so the program closes.
''' </summary>
Public Class Form17

    Private mstrValue As String = ""

    Public Sub New(ByVal pdatExpiry As Date)
        InitializeComponent()
        If Now < pdatExpiry Then
            lblMessage.Text = "試用期間は " & Format(pdatExpiry, "yyyy/MM/dd") & " までです。"
            btnOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Else
            lblMessage.Text = "試用期間は " & Format(pdatExpiry, "yyyy/MM/dd") & " で終了しました。" & vbCrLf & "アプリケーションを終了します。"
            btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
            mstrValue = "ApplicationClose"
        End If
    End Sub

    Public ReadOnly Property GetValue() As String
        Get
            Return mstrValue
        End Get
    End Property
End Class
