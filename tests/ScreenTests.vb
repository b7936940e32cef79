''' <summary>
''' Checks that the main menu opens each screen and that the listed close buttons end theirs.
''' MainMenuOpensEachScreen clicks every item of FrmMain in turn and matches the title of each newly
''' opened window to the item's text. EachCloseButtonEndsItsScreen passes a button click to
''' AssertCloses for each form type. AssertCloses shows a fresh form, runs the click and requires
''' the form to be disposed. Both tests start from a new, empty database.
''' </summary>
Public Class ScreenTests
    <Fact>
    Sub MainMenuOpensEachScreen()
        NewDatabase()
        Dim main As New FrmMain
        main.Show()
        Dim items = main.MainMenuStrip.Items.Cast(Of ToolStripMenuItem).SelectMany(Function(part) part.DropDownItems.Cast(Of ToolStripItem)).ToList()
        ' 4 + 8 + 1 items across the three parts.
        Assert.Equal(13, items.Count)
        For Each item In items
            item.PerformClick()
            ' The newly shown window is taken to be the last one in OpenForms.
            Dim screen = Application.OpenForms(Application.OpenForms.Count - 1)
            Assert.Equal(item.Text, screen.Text)
            screen.Close()
        Next
        main.Close()
    End Sub

    Private Shared Sub AssertCloses(Of T As {Form, New})(ByVal click As Action(Of T))
        Dim screen As New T
        screen.Show()
        click(screen)
        ' A non-modal form that is closed is disposed; the failure message names the screen by its
        ' title.
        Assert.True(screen.IsDisposed, screen.Text)
    End Sub

    <Fact>
    Sub EachCloseButtonEndsItsScreen()
        NewDatabase()
        AssertCloses(Of FrmPLCZ)(Sub(f) f.btnClose.PerformClick())
        AssertCloses(Of FrmPLCZ)(Sub(f) f.tsbClose.PerformClick())
        AssertCloses(Of FrmQLJL)(Sub(f) f.btnClose.PerformClick())
        AssertCloses(Of FrmXFCX)(Sub(f) f.btnClose.PerformClick())
        AssertCloses(Of FrmXFGL)(Sub(f) f.tsbClose.PerformClick())
        AssertCloses(Of FrmGSSZ)(Sub(f) f.tsbClose.PerformClick())
        AssertCloses(Of FrmGZCX)(Sub(f) f.btnClose.PerformClick())
        AssertCloses(Of FrmGZSZ)(Sub(f) f.btnClose.PerformClick())
        AssertCloses(Of FrmGZSZ)(Sub(f) f.btnClose_2.PerformClick())
        AssertCloses(Of FrmJXCX)(Sub(f) f.tsbClose.PerformClick())
        AssertCloses(Of FrmJXGZ)(Sub(f) f.tsbClose.PerformClick())
        AssertCloses(Of FrmPBSZ)(Sub(f) f.btnClose.PerformClick())
        AssertCloses(Of FrmPBCX)(Sub(f) f.tsbClose.PerformClick())
        AssertCloses(Of FrmSJZD)(Sub(f) f.tsbClose.PerformClick())
        AssertCloses(Of FrmZKSZ)(Sub(f) f.tsbClose.PerformClick())
    End Sub
End Class
