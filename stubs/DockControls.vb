' Stand-in for the commercial docking and controls library (no registry serves it): the controls that
' show the dock manager's areas and panes on the form.
Namespace Infragistics.Win.UltraWinDock

    Public Class DockManagerControl
        Inherits Control
        Public Property Owner As UltraDockManager
    End Class

    ' Shows one dock area; its window fills it but for the splitter on the inner edge.
    Public Class WindowDockingArea
        Inherits DockManagerControl

        Friend Const SplitterWidth = 5

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            Dim r = ClientRectangle
            Select Case Dock
                Case DockStyle.Top : r.Height -= SplitterWidth
                Case DockStyle.Bottom : r.Y = SplitterWidth : r.Height -= SplitterWidth
                Case DockStyle.Left : r.Width -= SplitterWidth
                Case DockStyle.Right : r.X = SplitterWidth : r.Width -= SplitterWidth
            End Select
            For Each window As Control In Controls
                window.Bounds = r
            Next
            MyBase.OnLayout(e)
        End Sub
    End Class

    ' Shows one pane: its caption in a strip on top, unless the pane hides it, and its control below.
    ' A right-click on the caption opens the menu that moves the pane.
    Public Class DockableWindow
        Inherits DockManagerControl

        Private Const CaptionHeight = 18
        Private _pane As DockableControlPane

        Friend Sub Attach(pane As DockableControlPane)
            _pane = pane
            If ShowsCaption Then
                ContextMenuStrip = New ContextMenuStrip()
                For Each target In {DockedLocation.Floating, DockedLocation.DockedTop, DockedLocation.DockedBottom, DockedLocation.DockedLeft, DockedLocation.DockedRight}
                    Dim text = If(target = DockedLocation.Floating, "Float", "Dock " & CType(target, DockedSide).ToString())
                    ContextMenuStrip.Items.Add(text, Nothing, Sub() Owner.Move(pane, target))
                Next
            End If
            Invalidate()
        End Sub

        Private ReadOnly Property ShowsCaption As Boolean
            Get
                Return _pane IsNot Nothing AndAlso _pane.Settings.ShowCaption <> DefaultableBoolean.False
            End Get
        End Property

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            If _pane IsNot Nothing Then
                Dim top = If(ShowsCaption, CaptionHeight, 0)
                _pane.Control.SetBounds(0, top, Width, Height - top)
            End If
            MyBase.OnLayout(e)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            If ShowsCaption Then
                e.Graphics.FillRectangle(SystemBrushes.ActiveCaption, 0, 0, Width, CaptionHeight)
                TextRenderer.DrawText(e.Graphics, _pane.Text, Font, New Point(2, 3), SystemColors.ActiveCaptionText)
            End If
            MyBase.OnPaint(e)
        End Sub
    End Class

    ' Would hold the tabs of unpinned panes; no pane is unpinned here, so it stays hidden.
    Public Class UnpinnedTabArea
        Inherits DockManagerControl

        Public Sub New()
            Visible = False
        End Sub
    End Class

    ' Would show an unpinned pane that slides out; no pane is unpinned here, so it stays hidden.
    Public Class AutoHideControl
        Inherits DockManagerControl

        Public Sub New()
            Visible = False
        End Sub
    End Class

End Namespace
