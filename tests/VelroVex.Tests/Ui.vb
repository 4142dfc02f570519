Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Test helper: answers the program's modal windows as a user would. Message boxes are recorded in
''' Messages and answered from Answers (Yes/OK when empty); another modal form is handed to the action queued for its
''' type name with OnDialog, which fills it and closes it.</summary>
Public Module Ui
    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly Answers As New Queue(Of DialogResult)
    ''' <summary>Exceptions the program's event handlers let through (Mono would otherwise end the application).</summary>
    Public ReadOnly Errors As New List(Of Exception)
    Private ReadOnly Handlers As New Dictionary(Of String, Queue(Of Action(Of Form)))
    Private ReadOnly Busy As New HashSet(Of Form)
    ''' <summary>When set, a modal form nobody waits for is recorded in Closed and cancelled (reset by Reset).</summary>
    Public CloseOthers As Boolean
    Public ReadOnly Closed As New List(Of String)
    Private WithEvents Watch As Timer

    ''' <summary>Clears what earlier tests left and starts answering.</summary>
    Public Sub Reset()
        If Watch Is Nothing Then AddHandler Application.ThreadException, Sub(s, e) Errors.Add(e.Exception)
        Messages.Clear() : Answers.Clear() : Handlers.Clear() : Errors.Clear() : Closed.Clear() : CloseOthers = False
        If Watch IsNot Nothing Then Watch.Dispose()
        Watch = New Timer With {.Interval = 30}
        Watch.Start()
    End Sub

    Public Sub OnDialog(typeName As String, act As Action(Of Form))
        If Not Handlers.ContainsKey(typeName) Then Handlers(typeName) = New Queue(Of Action(Of Form))
        Handlers(typeName).Enqueue(act)
    End Sub

    Private Sub Watch_Tick(sender As Object, e As EventArgs) Handles Watch.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Visible OrElse Not f.Modal Then Continue For
            Dim name = f.GetType().Name
            If name = "MessageBoxForm" Then
                Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Messages.Add(If(text Is Nothing, f.Text, CStr(text.GetValue(f))))
                Dim answer = If(Answers.Count > 0, Answers.Dequeue(), DialogResult.Yes)
                Dim buttons = CType(f.GetType().GetField("msgbox_buttons", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), MessageBoxButtons)
                If answer = DialogResult.Yes AndAlso (buttons = MessageBoxButtons.OK OrElse buttons = MessageBoxButtons.OKCancel) Then answer = DialogResult.OK
                f.DialogResult = answer
            ElseIf Handlers.ContainsKey(name) AndAlso Handlers(name).Count > 0 AndAlso Not Busy.Contains(f) Then
                ' Run the action from the message loop, so that message boxes it raises are answered too.
                Dim act = Handlers(name).Dequeue()
                Busy.Add(f)
                f.BeginInvoke(New MethodInvoker(Sub()
                                                    Try
                                                        act(f)
                                                    Finally
                                                        Busy.Remove(f)
                                                    End Try
                                                End Sub))
            ElseIf CloseOthers AndAlso Not Busy.Contains(f) Then
                Closed.Add(name)
                f.DialogResult = DialogResult.Cancel
            End If
        Next
    End Sub

    ''' <summary>The program's main window (the default instance the start shows).</summary>
    Public Function Main() As VelroVex.MAINFORM
        Return VelroVex.My.MyProject.Forms.MAINFORM
    End Function

    ''' <summary>Clicks a ribbon item as a user does and returns the last window of type T open in the main window.</summary>
    Public Function Open(Of T As Form)(item As DevExpress.XtraBars.BarItem) As T
        item.PerformClick()
        Pump(50)
        Return Main().MdiChildren.OfType(Of T)().Last()
    End Function

    ''' <summary>Raises a control's protected event method (OnClick, OnCellClick, ...), as the user's click or key does.</summary>
    Public Sub Raise(target As Object, method As String, args As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {args.GetType()}, Nothing).Invoke(target, {args})
    End Sub

    ''' <summary>Clicks a control as the user does (labels have no PerformClick).</summary>
    Public Sub Click(c As Control)
        Raise(c, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>Clicks the form's control of that name (one the form keeps private).</summary>
    Public Sub Click(owner As Form, name As String)
        Click(owner.Controls.Find(name, True).Single())
    End Sub

    ''' <summary>Answers the next search dialog of that type (frmSEARCH or one made from it) by typing text and pressing OK.</summary>
    Public Sub Pick(typeName As String, text As String)
        OnDialog(typeName, Sub(f)
                               CType(f, VelroVex.frmSEARCH).SEARCHTXT.Text = text
                               CType(f, VelroVex.frmSEARCH).BTNOk.PerformClick()
                           End Sub)
    End Sub

    ''' <summary>Lets the window and its timers run for a while.</summary>
    Public Sub Pump(Optional ms As Integer = 100)
        Dim stopAt = Date.Now.AddMilliseconds(ms)
        Do While Date.Now < stopAt
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub
End Module
