Imports System.Net

''' <summary>
''' SMS: the settings frmSMSSETTINGS saves (General_Settings rows SMS_GATEWAY, SMS_SENDER,
''' SMS_FEESRECEIPT, SMS_ATTENDANCE, in Value1) and Send_sms, which sends the parent the message of a
''' saved fees receipt or absence through the gateway named there (an HTTP GET of the gateway address
''' with #MOBILE#, #SENDER# and #MESSAGE# filled in).
''' </summary>
Partial Module General_Class

    ''' <summary>The gateway address a new setting starts with: the stand-in (stubs/SmsGateway) on this machine.</summary>
    Friend Const Sms_DefaultGateway As String = "http://127.0.0.1:8725/sms?to=#MOBILE#&from=#SENDER#&text=#MESSAGE#"

    ''' <summary>Value1 of a General_Settings row, "" when there is none.</summary>
    Friend Function Get_GeneralSetting(description As String) As String
        Dim dt As DataTable = Param_Datatable("Select IsNull(Value1,'') From General_Settings Where Description=@p0", description)
        Return If(dt.Rows.Count = 0, "", Convert.ToString(dt.Rows(0)(0)))
    End Function

    ''' <summary>Writes a General_Settings row (Value1-4), adding it when missing.</summary>
    Friend Function Save_GeneralSetting(description As String, value1 As String, Optional value2 As String = "", Optional value3 As String = "", Optional value4 As String = "") As Boolean
        Dim values() As Object = {description, value1, value2, value3, value4}
        Return Param_Execute("Update General_Settings Set Value1=@p1,Value2=@p2,Value3=@p3,Value4=@p4 Where Description=@p0", values) AndAlso
               Param_Execute("Insert Into General_Settings (Description,Value1,Value2,Value3,Value4) Select @p0,@p1,@p2,@p3,@p4 Where Not Exists (Select 1 From General_Settings Where Description=@p0)", values)
    End Function

    ''' <summary>
    ''' Sends the SMS of a record just saved to the student's phone (Phone, else Whatsapp). vType
    ''' "ATTENDANCE": key is the Studentattendance_Body ID of an absentee; any other type (the fees
    ''' receipt screens' TSType) is a fees receipt, key its Feesreceipt_Header.VNo. Only new records
    ''' (action "insert") are sent; nothing is sent without a gateway address, a message text or a
    ''' phone number. The message text's #NAME#, #ADMISSIONNO#, #DATE#, #SCHOOL#, and for receipts
    ''' #VNO#, #AMOUNT#, #BALANCE#, are filled in. True when the gateway accepted it; errors go to the
    ''' error log, never to the caller.
    ''' </summary>
    Public Function Send_sms(vType As String, action As String, key As String) As Boolean
        Try
            If Not String.Equals(action, "insert", StringComparison.OrdinalIgnoreCase) Then Return False
            Dim attendance As Boolean = String.Equals(vType, "ATTENDANCE", StringComparison.OrdinalIgnoreCase)
            Dim gateway As String = Get_GeneralSetting("SMS_GATEWAY")
            Dim text As String = Get_GeneralSetting(If(attendance, "SMS_ATTENDANCE", "SMS_FEESRECEIPT"))
            If gateway = "" OrElse text = "" Then Return False
            Dim dt As DataTable
            If attendance Then
                dt = Param_Datatable("Select S.Name,S.AdmissionNo,IsNull(S.Phone,'') As Phone,IsNull(S.Whatsapp,'') As Whatsapp,A.Date" &
                                     " From Studentattendance_Body A, Master_Student S Where S.ID=A.Student And A.ID=@p0", CInt(Val(key)))
            Else
                ' The balance as CMD_UPDATE works it out, over all the student's fee rows.
                dt = Param_Datatable("Select S.Name,S.AdmissionNo,IsNull(S.Phone,'') As Phone,IsNull(S.Whatsapp,'') As Whatsapp,H.Date,H.VNo,IsNull(H.Amount,0) As Amount," &
                                     "IsNull((Select Sum(IsNull(F.Openingbalance,0)+IsNull(F.Carriedby,0)+IsNull(F.Amount,0)-IsNull(F.Discount,0)+IsNull(F.Penaltyamount,0)" &
                                     "-IsNull((Select Sum(B.Amount) From Feesreceipt_Body B Where B.Studentfees=F.ID),0)" &
                                     "-IsNull((Select Sum(O.Amount) From Openingreceipt_Body O Where O.Studentfees=F.ID),0)) From Master_StudentClassfees F Where F.Student=S.ID),0) As Balance" &
                                     " From Feesreceipt_Header H, Master_Student S Where S.ID=H.Student And H.VNo=@p0", key)
            End If
            If dt.Rows.Count = 0 Then Return False
            Dim row As DataRow = dt.Rows(0)
            Dim mobile As String = If(CStr(row("Phone")).Trim() <> "", CStr(row("Phone")), CStr(row("Whatsapp"))).Trim()
            If mobile = "" Then Return False
            text = text.Replace("#NAME#", Convert.ToString(row("Name"))).Replace("#ADMISSIONNO#", Convert.ToString(row("AdmissionNo"))).
                        Replace("#DATE#", If(IsDBNull(row("Date")), "", Format(CDate(row("Date")), "dd/MM/yyyy"))).Replace("#SCHOOL#", MAINFORM.CompanyName.Caption)
            If Not attendance Then
                text = text.Replace("#VNO#", Convert.ToString(row("VNo"))).Replace("#AMOUNT#", Format(CDec(row("Amount")), "0.00")).
                            Replace("#BALANCE#", Format(CDec(row("Balance")), "0.00"))
            End If
            Dim url As String = gateway.Replace("#MOBILE#", Uri.EscapeDataString(mobile)).
                                        Replace("#SENDER#", Uri.EscapeDataString(Get_GeneralSetting("SMS_SENDER"))).
                                        Replace("#MESSAGE#", Uri.EscapeDataString(text))
            Dim request As HttpWebRequest = CType(WebRequest.Create(url), HttpWebRequest)
            request.Timeout = 10000
            Using response As WebResponse = request.GetResponse()
            End Using
            Return True
        Catch ex As Exception
            Error_Update("SMS " & vType & " " & key & ": " & ex.Message)
            Return False
        End Try
    End Function

End Module
