Imports System.IO

''' <summary>
''' General options (App menu Settings, "General Option"): what LOADSETTINGS loads. A row is either
''' a General_Settings row (Description, Value1-4) or, marked "This computer", an entry of
''' zgeneraloption.telvirix in the program's folder ("KEY,VALUE~KEY,VALUE", Value1 only). The keys
''' the code reads are always listed. Saved options take effect at the next LOADSETTINGS (log-in).
''' </summary>
Public Class GENERALOPTION
    Inherits Form

    ''' <summary>The keys the code reads, with the value a new company starts with.</summary>
    Private Shared ReadOnly Known As String(,) = {{"SET_FINANCIAL_YEAR_IN_FEES", "0"}, {"SHOW_ALL_STUDENT_FEESRECEIPT", "0"},
        {"SERIALNO_RECEIPT_BILL", "0"}, {"DATEFIXED", "0"}, {"MANUALDATE", "0"}, {"INDIVIDUAL_FEES_VOUCHER", "0"}, {"Stop_TC_Show", "0"},
        {"TC_SERIAL_USE_PREFIX", "0"}, {"PRIMARY", "P"}, {"SECONDARY", "S"}, {"HIGHERSECONDARY", "HS"}, {"PREKG", "PK"}, {"NURSURY", "N"},
        {"DEFAULT_UNIT", "1"}}

    Friend WithEvents OptionsGrid As New DataGridView
    Friend WithEvents BTNSave As New Button
    Friend WithEvents BTNCancel As New Button

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        ClientSize = New Size(700, 430)
        OptionsGrid.SetBounds(8, 8, 684, 380)
        OptionsGrid.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        OptionsGrid.AllowUserToAddRows = False
        OptionsGrid.AllowUserToDeleteRows = False
        OptionsGrid.RowHeadersVisible = False
        For Each title As String In {"Option", "Value1", "Value2", "Value3", "Value4"}
            OptionsGrid.Columns.Add(title, title)
        Next
        OptionsGrid.Columns(0).ReadOnly = True
        OptionsGrid.Columns(0).Width = 200
        OptionsGrid.Columns.Add(New DataGridViewCheckBoxColumn With {.Name = "Local", .HeaderText = "This computer", .Width = 80})
        BTNSave.Text = "Save"
        BTNSave.SetBounds(536, 396, 75, 26)
        BTNCancel.Text = "Cancel"
        BTNCancel.SetBounds(617, 396, 75, 26)
        BTNCancel.DialogResult = DialogResult.Cancel
        BTNSave.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        BTNCancel.Anchor = BTNSave.Anchor
        Controls.AddRange({OptionsGrid, BTNSave, BTNCancel})
        CancelButton = BTNCancel
        Text = "General Option"
        StartPosition = FormStartPosition.CenterParent
        MinimizeBox = False
        ShowInTaskbar = False
    End Sub

    ''' <summary>The file LOADSETTINGS reads, by the same path.</summary>
    Private Shared Function OptionFile() As String
        Return Application.StartupPath & "\zgeneraloption.telvirix"
    End Function

    Private Function Find_Row(key As String) As DataGridViewRow
        Return OptionsGrid.Rows.Cast(Of DataGridViewRow).FirstOrDefault(Function(r) String.Equals(CStr(r.Cells(0).Value), key, StringComparison.OrdinalIgnoreCase))
    End Function

    Private Sub GENERALOPTION_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        OptionsGrid.Rows.Clear()
        For Each row As DataRow In Get_Datatable("Select Description,IsNull(Value1,'') As Value1,IsNull(Value2,'') As Value2,IsNull(Value3,'') As Value3,IsNull(Value4,'') As Value4 From General_Settings Order By ID").Rows
            OptionsGrid.Rows.Add(row(0), row(1), row(2), row(3), row(4), False)
        Next
        ' Read as LOADSETTINGS reads it; a key the table also holds is the table's (LOADSETTINGS keeps that one).
        Dim data As String = ""
        Try
            If File.Exists(OptionFile()) Then data = File.ReadAllText(OptionFile())
        Catch ex As Exception
        End Try
        For Each entry As String In data.Split("~"c)
            If Not entry.Contains(",") Then Continue For
            Dim pair() As String = entry.Split(","c)
            If Find_Row(pair(0)) Is Nothing Then OptionsGrid.Rows.Add(pair(0), pair(1), "", "", "", True)
        Next
        For i As Integer = 0 To Known.GetLength(0) - 1
            If Find_Row(Known(i, 0)) Is Nothing Then OptionsGrid.Rows.Add(Known(i, 0), Known(i, 1), "", "", "", False)
        Next
    End Sub

    ''' <summary>Writes the table rows to General_Settings and the "This computer" rows to the file (and out of the table).</summary>
    Private Sub BTNSave_Click(sender As Object, e As EventArgs) Handles BTNSave.Click
        OptionsGrid.EndEdit()
        Dim local As New List(Of String)
        For Each r As DataGridViewRow In OptionsGrid.Rows
            If Not CBool(r.Cells("Local").Value) Then Continue For
            Dim entry As String = CStr(r.Cells(0).Value) & "," & Convert.ToString(r.Cells(1).Value)
            ' The file separates entries by "~" and key from value by ",": either in a value would cut it.
            If entry.Split(","c).Length <> 2 OrElse entry.Contains("~") Then
                MsgBox(CStr(r.Cells(0).Value) & ": a value kept on this computer cannot contain "","" or ""~""")
                Exit Sub
            End If
            local.Add(entry)
        Next
        For Each r As DataGridViewRow In OptionsGrid.Rows
            Dim key As String = CStr(r.Cells(0).Value)
            If CBool(r.Cells("Local").Value) Then
                Param_Execute("Delete From General_Settings Where Description=@p0", key)
            Else
                Save_GeneralSetting(key, Convert.ToString(r.Cells(1).Value), Convert.ToString(r.Cells(2).Value), Convert.ToString(r.Cells(3).Value), Convert.ToString(r.Cells(4).Value))
            End If
        Next
        Try
            If local.Count = 0 Then File.Delete(OptionFile()) Else File.WriteAllText(OptionFile(), String.Join("~", local))
        Catch ex As Exception
            MsgBox("The options of this computer could not be saved: " & ex.Message)
            Exit Sub
        End Try
        MsgBox("Saved. The options take effect at the next log-in.")
        DialogResult = DialogResult.OK
    End Sub

End Class
