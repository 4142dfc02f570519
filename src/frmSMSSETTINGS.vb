''' <summary>
''' SMS Settings (App menu "SMS Settings"): the gateway address, the sender and the message texts
''' Send_sms uses, kept in General_Settings (SMS_GATEWAY, SMS_SENDER, SMS_FEESRECEIPT,
''' SMS_ATTENDANCE). A blank gateway address, or a blank text, sends no SMS of that kind.
''' </summary>
Public Class frmSMSSETTINGS
    Inherits Form

    Friend WithEvents GatewayTxt As New TextBox
    Friend WithEvents SenderTxt As New TextBox
    Friend WithEvents ReceiptTxt As New TextBox
    Friend WithEvents AttendanceTxt As New TextBox
    Friend WithEvents BTNSave As New Button
    Friend WithEvents BTNClose As New Button

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Dim y As Integer = 8
        For Each pair In {Tuple.Create("Gateway address", GatewayTxt, 22), Tuple.Create("Sender", SenderTxt, 22),
                          Tuple.Create("Fees receipt SMS", ReceiptTxt, 60), Tuple.Create("Absence SMS", AttendanceTxt, 60)}
            Controls.Add(New Label With {.Text = pair.Item1, .AutoSize = True, .Location = New Point(8, y + 3)})
            pair.Item2.Multiline = pair.Item3 > 22
            pair.Item2.SetBounds(120, y, 460, pair.Item3)
            Controls.Add(pair.Item2)
            y += pair.Item3 + 8
        Next
        Controls.Add(New Label With {.Location = New Point(120, y), .Size = New Size(460, 44),
            .Text = "The address gets #MOBILE#, #SENDER# and #MESSAGE#; the texts get #NAME#, #ADMISSIONNO#, #DATE#, #SCHOOL#, and the receipt #VNO#, #AMOUNT#, #BALANCE#."})
        y += 50
        BTNSave.Text = "Save"
        BTNSave.SetBounds(424, y, 75, 26)
        BTNClose.Text = "Close"
        BTNClose.SetBounds(505, y, 75, 26)
        Controls.AddRange({BTNSave, BTNClose})
        SetDialogStyle(Me, "SMS Settings", New Size(588, y + 34), Nothing, BTNClose)
    End Sub

    ''' <summary>Shows the saved settings; before the first save, the stand-in gateway on this machine and sample texts.</summary>
    Private Sub frmSMSSETTINGS_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The presence of the SMS_GATEWAY row, not its value, decides between saved and sample
        ' texts, so a gateway saved blank stays blank when the form is opened again.
        Dim saved As Boolean = Param_Datatable("Select Description From General_Settings Where Description=@p0", "SMS_GATEWAY").Rows.Count > 0
        GatewayTxt.Text = If(saved, Get_GeneralSetting("SMS_GATEWAY"), Sms_DefaultGateway)
        SenderTxt.Text = If(saved, Get_GeneralSetting("SMS_SENDER"), "SCHOOL")
        ReceiptTxt.Text = If(saved, Get_GeneralSetting("SMS_FEESRECEIPT"), "Dear Parent, received Rs.#AMOUNT# for #NAME# (#ADMISSIONNO#), receipt #VNO# of #DATE#. Balance Rs.#BALANCE#. #SCHOOL#")
        AttendanceTxt.Text = If(saved, Get_GeneralSetting("SMS_ATTENDANCE"), "Dear Parent, #NAME# (#ADMISSIONNO#) is absent today #DATE#. #SCHOOL#")
    End Sub

    Private Sub BTNSave_Click(sender As Object, e As EventArgs) Handles BTNSave.Click
        Dim gateway As String = GatewayTxt.Text.Trim()
        Dim address As Uri = Nothing
        If gateway <> "" AndAlso Not (Uri.TryCreate(gateway, UriKind.Absolute, address) AndAlso (address.Scheme = "http" OrElse address.Scheme = "https") AndAlso
                                      gateway.Contains("#MOBILE#") AndAlso gateway.Contains("#MESSAGE#")) Then
            MsgBox("The gateway address must be an http:// or https:// address with #MOBILE# and #MESSAGE# where the number and text go")
            GatewayTxt.Select()
            Exit Sub
        End If
        ' AndAlso stops at the first failed save: the later keys are not written, and the earlier
        ' ones stay saved.
        If Save_GeneralSetting("SMS_GATEWAY", gateway) AndAlso Save_GeneralSetting("SMS_SENDER", SenderTxt.Text.Trim()) AndAlso
           Save_GeneralSetting("SMS_FEESRECEIPT", ReceiptTxt.Text.Trim()) AndAlso Save_GeneralSetting("SMS_ATTENDANCE", AttendanceTxt.Text.Trim()) Then
            ' The dialog closes with OK only when all four settings were saved.
            DialogResult = DialogResult.OK
        Else
            MsgBox("The SMS settings could not be saved")
        End If
    End Sub

End Class
