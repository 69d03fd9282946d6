Imports Xunit

Public Class MainWindowTests
    <Fact>
    Sub MainWindowOpensWithLockedProItemsAndItsMenuOpensEachWindow()
        Run(Sub()
                Dim main = Forms.Form1
                main.Show()
                ' The editor must be the first control on the tab selected when the window opens.
                Assert.Same(main.AxDHTMLEdit1, main.TabControl1.SelectedTab.Controls.Item(0))
                Dim pro As ToolStripItem() = {main.PreviewToolStripMenuItem, main.LinksToolStripMenuItem, main.EditToolStripMenuItem1, main.FindToolStripMenuItem, main.TextToolStripMenuItem}
                ' Range(8, 14) yields 8 through 21, so the fourteen buttons ToolStripButton8 to
                ' ToolStripButton21 must be locked along with the five menu items above.
                Dim buttons = Enumerable.Range(8, 14).Select(Function(i) main.ToolStrip1.Items("ToolStripButton" & i))
                Assert.All(pro.Concat(buttons), Sub(item) Assert.False(item.Enabled))
                main.PreviewToolStripMenuItem.PerformClick()
                ' Clicking the locked preview item must open no window with this title.
                Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(f) f.Text = "Full Screen Preview")
                For Each title In {"themes", "Cyrafen FAQ's", "Contact", "Purchase", "Take your Website Online", "paid", "serial1"}
                    ' Single throws unless exactly one top-level menu item carries the title, so
                    ' these titles must stay unique in MenuStrip1.
                    main.MenuStrip1.Items.Cast(Of ToolStripItem).Single(Function(item) item.Text = title).PerformClick()
                    ' Pumps pending window messages so the form opened by the click has been shown
                    ' before its visibility is checked.
                    Application.DoEvents()
                    Assert.Contains(Application.OpenForms.Cast(Of Form), Function(f) f.Text = title AndAlso f.Visible)
                Next
            End Sub)
    End Sub
End Class
