Imports Infragistics.Win.UltraWinDock

' Each test opens Form1 as the program does (My.Forms, as My.MyApplication.OnCreateMainForm) and closes it.
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As Form1 = My.Forms.Form1
    Private ReadOnly folder As String = Environment.CurrentDirectory

    ' Each test works in a folder of its own, where C:\DockTest.xml is a file of that name.
    Public Sub New()
        Environment.CurrentDirectory = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        form.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
        IO.Directory.Delete(Environment.CurrentDirectory, True)
        Environment.CurrentDirectory = folder
    End Sub

    ' Where a control stands in the form's client area.
    Private Function Place(control As Control) As Rectangle
        Return form.RectangleToClient(control.RectangleToScreen(control.ClientRectangle))
    End Function

    ' Where each area is and its size, and where each pane's control stands.
    Private Function Layout() As String
        Return String.Join(" ", form.UltraDockManager1.DockAreas.Select(Function(a) a.DockedLocation.ToString() & a.Size.ToString()).
            Concat({form.UltraPanel1, form.UltraPanel2, form.UltraPanel3}.Select(Function(p) Place(p).ToString())))
    End Function

    ' Chooses an item of the menu that a right-click on the window's caption opens.
    Private Sub Choose(window As DockableWindow, item As String)
        window.ContextMenuStrip.Items.Cast(Of ToolStripItem).Single(Function(i) i.Text = item).PerformClick()
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub OpensWithTheTopBarOverTwoPanesSideBySide()
        Dim bar = Place(form.UltraPanel1), left = Place(form.UltraPanel2), right = Place(form.UltraPanel3)
        Assert.Equal(New Rectangle(0, 0, form.ClientSize.Width, bar.Height), bar)
        Assert.Equal({"Always on Top", "SaveAsXML", "LoadFromXML"}, {form.UltraLabel1.Text, form.UltraButton1.Text, form.UltraButton2.Text})
        Assert.All({form.UltraLabel1, form.UltraButton1, form.UltraButton2}, Sub(c) Assert.True(bar.Contains(Place(c))))
        Assert.True(left.Top > bar.Bottom AndAlso left.Left = 0 AndAlso left.Bottom = form.ClientSize.Height)
        Assert.True(right.Top = left.Top AndAlso right.Left > left.Right AndAlso right.Right = form.ClientSize.Width)
    End Sub

    <Fact>
    Public Sub ADockedPaneMovedToTheTopEdgeDocksBelowTheTopArea()
        Choose(form.DockableWindow3, "Dock Top")
        Dim bar = Place(form.UltraPanel1)
        Assert.Equal(DockedLocation.DockedTop, form.UltraDockManager1.DockAreas(2).DockedLocation)
        Assert.Equal(New Rectangle(0, 0, form.ClientSize.Width, 40), bar)
        Assert.Equal(40, form.UltraDockManager1.DockAreas("TOP").Size.Height)
        Assert.True(Place(form.UltraPanel3).Top > bar.Bottom)
    End Sub

    <Fact>
    Public Sub AFloatingPaneMayNotDockAtTheTopAreaButMayElsewhere()
        Dim area = form.UltraDockManager1.DockAreas(1)
        Choose(form.DockableWindow2, "Float")
        Choose(form.DockableWindow2, "Dock Top")
        Assert.Equal(DockedState.Floating, area.DockedState)
        Assert.NotSame(form, form.UltraPanel2.FindForm())
        Choose(form.DockableWindow2, "Dock Left")
        Assert.Equal(DockedLocation.DockedLeft, area.DockedLocation)
        Dim pane = Place(form.UltraPanel2)
        Assert.True(pane.Left = 0 AndAlso pane.Top > Place(form.UltraPanel1).Bottom)
    End Sub

    <Fact>
    Public Sub LoadFromXMLPutsBackTheLayoutThatSaveAsXMLSaved()
        Dim saved = Layout()
        form.UltraButton1.PerformClick()
        Choose(form.DockableWindow3, "Dock Top")
        Choose(form.DockableWindow2, "Float")
        Assert.NotEqual(saved, Layout())
        form.UltraButton2.PerformClick()
        Application.DoEvents()
        Assert.Equal(saved, Layout())
    End Sub

    ' Where C:\DockTest.xml may not be written (here a folder of that name stands in the way, which
    ' even root may not write as a file), SaveAsXML says so in a message box and the form stays.
    <Fact>
    Public Sub SaveAsXMLWhereWritingIsDeniedSaysSoAndTheFormStays()
        IO.Directory.CreateDirectory("C:\DockTest.xml")
        Dim told As String = Nothing
        Using closer As New Timer With {.Interval = 100, .Enabled = True}
            AddHandler closer.Tick, Sub()
                                        Dim box = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f IsNot form)
                                        If box IsNot Nothing Then told = box.Text : box.Close()
                                    End Sub
            form.UltraButton1.PerformClick()
        End Using
        Assert.Equal("SaveAsXML", told)
        Assert.True(form.Visible)
    End Sub

    <Fact>
    Public Sub LoadFromXMLWithoutTheFileChangesNothing()
        Dim before = Layout()
        form.UltraButton2.PerformClick()
        Application.DoEvents()
        Assert.Equal(before, Layout())
    End Sub

End Class
