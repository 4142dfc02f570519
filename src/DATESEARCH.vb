''' <summary>
''' Date picker: the caller sets MCalender with SetDate or SelectionStart and reads the day from
''' MCalender.SelectionStart after OK. MCalender is a date box with the members of a
''' MonthCalendar that callers use (Mono's MonthCalendar does not draw its days).
''' </summary>
Public Class DATESEARCH
    Inherits Form

    Friend WithEvents MCalender As New Calendar
    Friend WithEvents BTNOk As New Button
    Friend WithEvents BTNCancel As New Button

    ''' <summary>A DateTimePicker with a MonthCalendar's SetDate and SelectionStart.</summary>
    Public Class Calendar
        Inherits DateTimePicker

        Public Sub New()
            Format = DateTimePickerFormat.Custom
            CustomFormat = "dd/MM/yyyy"
            ShowUpDown = True
        End Sub

        Public Sub SetDate(day As Date)
            Value = day.Date
        End Sub

        Public Property SelectionStart As Date
            Get
                Return Value.Date
            End Get
            Set(day As Date)
                Value = day.Date
            End Set
        End Property
    End Class

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        MCalender.SetBounds(8, 8, 234, 24)
        BTNOk.Text = "OK"
        BTNOk.SetBounds(86, 42, 75, 26)
        BTNCancel.Text = "Cancel"
        BTNCancel.SetBounds(167, 42, 75, 26)
        Controls.Add(MCalender)
        Controls.Add(BTNOk)
        Controls.Add(BTNCancel)
        SetDialogStyle(Me, "Date", New Size(250, 76), BTNOk, BTNCancel)
    End Sub

    Private Sub BTNOk_Click(sender As Object, e As EventArgs) Handles BTNOk.Click
        DialogResult = DialogResult.OK
    End Sub

End Class
