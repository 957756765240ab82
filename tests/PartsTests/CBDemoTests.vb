Imports Xunit
Imports CBDemo.My

Public Class CBDemoTests
    <Fact>
    Public Sub TheFlowchartButtonShowsTheFlowchartAndBackReturns()
        ' The program runs its default instances: the main screen, and frmFlowchart that shows it again.
        Dim main As CBDemo.frmCBDemo = MyProject.Forms.frmCBDemo
        main.Show()
        main.btnFlowchart.PerformClick()
        ' Flowchart hides the main screen rather than closing it.
        Assert.False(main.Visible)
        Dim flowchart As CBDemo.frmFlowchart = MyProject.Forms.frmFlowchart
        Assert.True(flowchart.Visible)
        Assert.NotNull(flowchart.picFlowchart.Image)
        flowchart.btnBack.PerformClick()
        ' Back disposes the flowchart and shows the main screen again.
        Assert.True(flowchart.IsDisposed)
        Assert.True(main.Visible)
        main.btnFlowchart.PerformClick()
        ' Reading the default instance after its form was disposed gives a new form, so a second
        ' click works.
        Assert.True(MyProject.Forms.frmFlowchart.Visible)
        MyProject.Forms.frmFlowchart.Close()
        ' Closing the flowchart any other way also brings the main screen back.
        Assert.True(main.Visible)
        main.Close()
    End Sub
End Class
