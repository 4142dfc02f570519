Imports System.IO

Partial Public Class MAINFORM

    ''' <summary>Status bar "Printers": the five printers the vouchers print on, saved in PRINTER_NAME.TXT.</summary>
    Private Sub BTNPrinters_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BTNPrinters.ItemClick
        ' Using disposes the dialog on every exit path, including the early Exit Sub calls.
        Using FRM As New PrinterChoice
            ' The boxes start from the five saved settings. Index i maps to PRINTER(i+1), and each
            ' box offers PrinterArrayList as its choices.
            Dim Saved As String() = {My.Settings.PRINTER1, My.Settings.PRINTER2, My.Settings.PRINTER3, My.Settings.PRINTER4, My.Settings.PRINTER5}
            For i As Integer = 0 To 4
                FRM.Printers(i).Items.AddRange(PrinterArrayList.ToArray)
                FRM.Printers(i).Text = Saved(i)
            Next
            If FRM.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            Try
                ' The five names are written as one comma-joined line. Commas inside a name become
                ' spaces, so the line always splits back into exactly five parts. For example,
                ' "HP, Office" is stored as "HP  Office".
                File.WriteAllText(PRINTER_PATH, String.Join(",", FRM.Printers.Select(Function(C) C.Text.Replace(",", " ").Trim)))
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
                Exit Sub
            End Try
            ' PRINTERNAME_INFO is reached only after the file write succeeds. A failed write shows
            ' the message and leaves the rest unchanged.
            PRINTERNAME_INFO()
        End Using
    End Sub

    ''' <summary>Five printer boxes (the installed printers to pick from, or a typed name) with OK and Cancel.</summary>
    Public Class PrinterChoice
        Inherits Form

        ''' <summary>
        ''' There are always five boxes. BTNPrinters_ItemClick relies on indexes 0 to 4 lining up
        ''' with the five saved printers.
        ''' </summary>
        Public ReadOnly Printers As ComboBox() = {New ComboBox, New ComboBox, New ComboBox, New ComboBox, New ComboBox}
        Friend WithEvents BTNOk As New Button
        Friend WithEvents BTNCancel As New Button

        Public Sub New()
            For i As Integer = 0 To 4
                ' Rows are 30 pixels apart. Each label sits 4 pixels lower than its box so the two
                ' line up.
                Controls.Add(New Label With {.Text = "Printer " & (i + 1), .AutoSize = True, .Location = New Point(8, 12 + i * 30)})
                Printers(i).SetBounds(80, 8 + i * 30, 280, 24)
                Controls.Add(Printers(i))
            Next
            BTNOk.Text = "OK"
            BTNOk.SetBounds(204, 160, 75, 26)
            ' Giving OK a DialogResult closes the dialog with OK when it is clicked, which is the
            ' result the caller checks.
            BTNOk.DialogResult = DialogResult.OK
            BTNCancel.Text = "Cancel"
            BTNCancel.SetBounds(285, 160, 75, 26)
            Controls.AddRange(New Control() {BTNOk, BTNCancel})
            SetDialogStyle(Me, "Printers", New Size(368, 194), BTNOk, BTNCancel)
        End Sub
    End Class
End Class
