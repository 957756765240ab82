Imports Xunit

Public Class TabControlDemoTests
    <Fact>
    Public Sub TheOuterTabsSwitchAndTheSecondShowsTheNestedTab()
        Dim frm As New TabControlDemo.Form1
        frm.Show()
        Assert.Same(frm.TabPage1, frm.TabControl1.SelectedTab)
        frm.TabControl1.SelectedTab = frm.TabPage2
        ' Lets the selection change be processed before visibility is checked.
        Application.DoEvents()
        Assert.True(frm.TabPage2.Visible)
        Assert.False(frm.TabPage1.Visible)
        ' The inner tab control on the second page shows its first page, titled "TabPage2.1".
        Assert.Same(frm.TabPage2_1, frm.TabControl1_1.SelectedTab)
        Assert.Equal("TabPage2.1", frm.TabControl1_1.SelectedTab.Text)
        Assert.True(frm.TabPage2_1.Visible)
        frm.TabControl1.SelectedTab = frm.TabPage1
        Assert.True(frm.TabPage1.Visible)
        frm.Close()
    End Sub
End Class
