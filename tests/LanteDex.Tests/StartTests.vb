<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    ''' <summary>
    ''' At start the main form is an MDI container showing both status labels and a Select_Form
    ''' child.
    ''' </summary>
    <Fact>
    Public Sub MainFormOpensWithStatusBarStageSelectionAndWithoutLicence()
        Dim main As MDIParent1 = ShowMain()
        Try
            Assert.True(main.IsMdiContainer)
            Assert.True(main.ToolStripStatusLabel.Visible)
            Assert.True(main.ToolStripStatusLabel1.Visible)
            Assert.NotNull(Child(Of Select_Form)(main))
            ' With fresh settings the program starts unlicensed, which p_license_ng records.
            Assert.True(p_license_ng)
        Finally
            main.Close()
        End Try
    End Sub

End Class
