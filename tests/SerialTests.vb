Imports Xunit

Public Class SerialTests
    <Fact>
    Sub EnteredCodeIsRefusedAndProItemsStayLocked()
        Run(Sub()
                Dim main = Forms.Form1
                main.Show()
                Global.dorreria.My.MySettings.Default.login1 = "saved login"
                main.Serial1ToolStripMenuItem.PerformClick()
                Dim serial = Forms.serial1
                Assert.Equal("saved login", serial.TextBox1.Text)
                serial.TextBox1.Text = "ABCD-1234-EFGH"
                ' The list fills as the timer closes message boxes, so it is read only after the
                ' click returns.
                Dim messages = CloseMessages()
                serial.Button1.PerformClick()

                ' Exactly one message must appear for a refused code.
                Assert.Equal({"Sorry invalid code"}, messages)
                ' The pro setting must not become "1", and the main window's locked items must
                ' stay disabled.
                Assert.NotEqual("1", Global.dorreria.My.MySettings.Default.pro)
                Assert.False(main.PreviewToolStripMenuItem.Enabled)
                Assert.False(main.ToolStripButton8.Enabled)
                Assert.False(main.TextToolStripMenuItem.Enabled)
                ' The code typed into TextBox1 is gone after the refusal, and the box holds the
                ' saved login again.
                Assert.Equal("saved login", serial.TextBox1.Text)
            End Sub)
    End Sub

    <Fact>
    Sub DemoButtonClosesSerialWindowAndProItemsStayLocked()
        Run(Sub()
                Dim main = Forms.Form1
                main.Show()
                main.Serial1ToolStripMenuItem.PerformClick()
                Dim serial = Forms.serial1
                Assert.True(serial.Visible)
                serial.Button2.PerformClick()

                ' The demo button must close the window, which disposes it and removes it from
                ' OpenForms.
                Assert.True(serial.IsDisposed)
                Assert.DoesNotContain(serial, Application.OpenForms.Cast(Of Form))
                Assert.NotEqual("1", Global.dorreria.My.MySettings.Default.pro)
                Assert.False(main.PreviewToolStripMenuItem.Enabled)
                Assert.False(main.ToolStripButton8.Enabled)
                Assert.False(main.TextToolStripMenuItem.Enabled)
            End Sub)
    End Sub
End Class
