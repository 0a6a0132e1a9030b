''' <summary>
''' The stage selection at the left of MDIParent1. Each button sets p_course and p_stage and opens a
''' new Form1 beside it; a course starts at its first stage and Form1 goes on along it.
''' </summary>
Public Class Select_Form

    ''' <summary>
    ''' (0, 0) is the top-left of the parent's client area, so the selection sits at the left edge.
    ''' </summary>
    Private Sub Select_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Location = New System.Drawing.Point(0, 0)
        ' Form1 places itself right of this width.
        p_select_Width = Me.Width
        ' Both sizes are taken once at load and are not updated if the form is resized later.
        p_select_Height = Me.Height
    End Sub

    ''' <summary>
    ''' Buttons 1 to 12 all choose course "S" and differ only in the stage, ST1 to ST12.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        p_course = "S"
        p_stage = "ST1"
        open_Form1()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        p_course = "S"
        p_stage = "ST2"
        open_Form1()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        p_course = "S"
        p_stage = "ST3"
        open_Form1()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        p_course = "S"
        p_stage = "ST4"
        open_Form1()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        p_course = "S"
        p_stage = "ST5"
        open_Form1()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        p_course = "S"
        p_stage = "ST6"
        open_Form1()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        p_course = "S"
        p_stage = "ST7"
        open_Form1()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        p_course = "S"
        p_stage = "ST8"
        open_Form1()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        p_course = "S"
        p_stage = "ST9"
        open_Form1()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        p_course = "S"
        p_stage = "ST10"
        open_Form1()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        p_course = "S"
        p_stage = "ST11"
        open_Form1()
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        p_course = "S"
        p_stage = "ST12"
        open_Form1()
    End Sub

    ''' <summary>
    ''' Buttons 13 and 14 start courses "H" and "C" at ST1.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        p_course = "H"
        p_stage = "ST1"
        open_Form1()
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        p_course = "C"
        p_stage = "ST1"
        open_Form1()
    End Sub

    ''' <summary>
    ''' Course "V" starts at ST3, not at ST1 like the other courses.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        p_course = "V"
        p_stage = "ST3"
        open_Form1()
    End Sub

    ''' <summary>
    ''' An open Form1 is closed first, so one training runs at a time.
    ''' </summary>
    Public Sub open_Form1()
        ' Callers set p_course and p_stage before calling this, and every button in this form does
        ' so.
        Dim Form1_1 As Form1
        ' The loop needs MdiParent to be set, which MDIParent1 does before Show. MdiChildren
        ' returns an array, so closing a child inside the loop does not disturb the iteration.
        For Each ChildForm As Form In Me.MdiParent.MdiChildren
            If TypeOf ChildForm Is Form1 Then
                ChildForm.Close()
            End If
        Next
        ' The new Form1 is made only after any earlier one has been asked to close.
        Form1_1 = New Form1
        Form1_1.MdiParent = Me.MdiParent
        Form1_1.Show()
    End Sub

End Class
