Imports System.Reflection

''' <summary>
''' Opens the program's forms as the program joins them, and answers the modal dialogs that its
''' code opens, from a WinForms timer that runs inside their message loop.
''' </summary>
Public Module TestSupport

    ''' <summary>
    ''' Settings as on a new machine: no saved file.
    ''' </summary>
    Public Sub FreshSettings()
        For Each file As String In IO.Directory.GetFiles(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "user.config", IO.SearchOption.AllDirectories)
            If file.Contains("LanteDex.Tests") Then IO.File.Delete(file)
        Next
        LanteDex.My.MySettings.Default.Reload()
    End Sub

    ''' <summary>
    ''' Fresh settings and the main form, shown as at start (its Load opens Select_Form).
    ''' </summary>
    Public Function ShowMain() As MDIParent1
        FreshSettings()
        Dim main As MDIParent1 = LanteDex.My.MyProject.Forms.MDIParent1
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    Public Function Child(Of T As Form)(ByVal main As MDIParent1) As T
        For Each f As Form In main.MdiChildren
            If TypeOf f Is T Then Return DirectCast(f, T)
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Clicks the Select_Form button with this text and returns the Form1 it opened, with its timers
    ''' stopped so that a test ticks them itself.
    ''' </summary>
    Public Function OpenStage(ByVal main As MDIParent1, ByVal buttonText As String) As Form1
        Dim sel As Select_Form = Child(Of Select_Form)(main)
        For Each c As Control In sel.Controls
            If c.Text = buttonText Then DirectCast(c, Button).PerformClick()
        Next
        Application.DoEvents()
        Return Child(Of Form1)(main)
    End Function

    Public Sub Start(ByVal f As Form1)
        f.Button11.PerformClick()
        f.Timer1.Stop()
        f.Timer2.Stop()
    End Sub

    Public Function GetField(ByVal target As Object, ByVal name As String) As Object
        Return target.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(target)
    End Function

    Public Sub CallPrivate(ByVal target As Object, ByVal name As String, ByVal ParamArray args() As Object)
        target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(target, args)
    End Sub

    Public Sub Tick(ByVal f As Form1, ByVal times As Integer)
        For i As Integer = 1 To times
            CallPrivate(f, "Timer1_Tick", f.Timer1, EventArgs.Empty)
        Next
    End Sub

    Public Function RightClick() As MouseEventArgs
        Return New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0)
    End Function

    ''' <summary>
    ''' The texts of a form and all its controls, one per line.
    ''' </summary>
    Public Function Texts(ByVal c As Control) As String
        Dim s As String = c.Text & vbLf
        For Each sub_control As Control In c.Controls
            s = s & Texts(sub_control)
        Next
        Return s
    End Function

End Module

''' <summary>
''' While it runs, each modal dialog that opens is recorded (type name and texts) and answered: by
''' the action given for its type, else by its AcceptButton, else by closing it.
''' </summary>
Public Class Answerer
    Implements IDisposable

    Public ReadOnly Seen As New List(Of String)
    Public ReadOnly Actions As New Dictionary(Of String, Action(Of Form))
    Private WithEvents timer As New Timer With {.Interval = 50}

    Public Sub New()
        timer.Start()
    End Sub

    Public Function TextOf(ByVal typeName As String) As String
        For Each s As String In Seen
            If s.StartsWith(typeName & ":") Then Return s
        Next
        Return Nothing
    End Function

    Private Sub timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timer.Tick
        Dim top As Form = Nothing
        For Each f As Form In Application.OpenForms
            If f.Modal AndAlso f.Visible Then top = f
        Next
        If top Is Nothing Then Exit Sub
        Dim name As String = top.GetType().Name
        Seen.Add(name & ":" & Texts(top))
        If Actions.ContainsKey(name) Then
            Actions(name)(top)
        ElseIf top.AcceptButton IsNot Nothing Then
            top.AcceptButton.PerformClick()
        Else
            top.Close()
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Stop()
        timer.Dispose()
    End Sub

End Class
