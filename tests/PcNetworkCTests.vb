Imports Net = pcNetworkC

Public Class PcNetworkCTests

    <Fact>
    Public Sub StartsInsideMdiMainAndClosingEndsTheProgram()
        ' Showing mdiMain and pumping messages starts the program as it normally starts, and
        ' mdiMain brings frmMain up as its MDI child.
        Dim vMdi = Net.My.MyProject.Forms.mdiMain
        vMdi.Show()
        Pump()
        Dim vMain = Net.My.MyProject.Forms.frmMain
        Assert.Same(vMdi, vMain.MdiParent)
        Assert.True(vMain.Visible)

        vMain.Close()
        Pump(1500)
        Assert.True(vMdi.IsDisposed)
    End Sub

    <Fact>
    Public Sub IPTextBoxGivesAndTakesADottedQuad()
        Using vBox As New Net.iptb.IPTextBox
            ' An empty box reads as three dots, one for each separator, and setting empty text
            ' returns the box to that form.
            Assert.Equal("...", vBox.Text)
            vBox.Text = "192.168.0.1"
            Assert.Equal("192.168.0.1", vBox.Text)
            vBox.Text = ""
            Assert.Equal("...", vBox.Text)
        End Using
    End Sub

End Class
