<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    <Fact>
    Public Sub MainFormOpensWithStatusBarAndWithoutLicence()
        LanteDex.My.MySettings.Default.Reset()
        Dim main As MDIParent1 = LanteDex.My.MyProject.Forms.MDIParent1
        main.Show()
        Application.DoEvents()
        Assert.True(main.IsMdiContainer)
        Assert.True(main.ToolStripStatusLabel.Visible)
        Assert.True(main.ToolStripStatusLabel1.Visible)
        Assert.True(p_license_ng)
        main.Close()
    End Sub

End Class
