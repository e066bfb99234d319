' Stand-in for the commercial docking and controls library (no registry serves it): the dock manager,
' its dock areas and panes.
Namespace Infragistics.Win.UltraWinDock

    Public Enum DockedSide
        Top = DockStyle.Top
        Bottom = DockStyle.Bottom
        Left = DockStyle.Left
        Right = DockStyle.Right
    End Enum

    ' The docked values equal the DockedSide and DockStyle of the same edge.
    Public Enum DockedLocation
        Floating = DockStyle.None
        DockedTop = DockStyle.Top
        DockedBottom = DockStyle.Bottom
        DockedLeft = DockStyle.Left
        DockedRight = DockStyle.Right
    End Enum

    Public Enum DockedState
        Docked
        Floating
    End Enum

    Public Enum DockAreaLayoutStyle
        SideBySide
    End Enum

    ' Keeps the dock areas of a host control; the designer's controls show them.
    Public Class UltraDockManager
        Inherits Component
        Implements ISupportInitialize

        Public Event AfterDockChange(sender As Object, e As PaneEventArgs)
        Public Event BeforeDockChange(sender As Object, e As BeforeDockChangeEventArgs)

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property CompressUnpinnedTabs As Boolean
        Public ReadOnly Property DockAreas As New DockAreasCollection
        Public Property HostControl As Control
        Public Property LayoutStyle As DockAreaLayoutStyle

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ' Ties each pane to the DockableWindow that holds its control, and each area to that window's
        ' WindowDockingArea.
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            For Each area In DockAreas
                area.Manager = Me
                For Each pane As DockableControlPane In area.Panes
                    pane.Area = area
                    Dim window As DockableWindow = pane.Control.Parent
                    window.Attach(pane)
                    area.Window = window.Parent
                Next
            Next
        End Sub

        ' Moves a pane's area: BeforeDockChange may cancel a change of place; docking where the area
        ' already is raises no event but makes it outermost there again.
        Friend Sub Move(pane As DockablePaneBase, location As DockedLocation)
            Dim moves = location <> pane.Area.Location
            If moves Then
                Dim e As New BeforeDockChangeEventArgs With {.Pane = pane, .NewDockedLocation = location}
                RaiseEvent BeforeDockChange(Me, e)
                If e.Cancel Then Return
            End If
            Place(pane.Area, location, False)
            If moves Then RaiseEvent AfterDockChange(Me, New PaneEventArgs With {.Pane = pane})
        End Sub

        ' Floats an area in a window of its own, owned by the host's form, or docks it outermost on a side of
        ' the host (or filling what the others leave); a docked area turned to the other axis keeps its depth.
        Friend Sub Place(area As DockAreaPane, location As DockedLocation, fill As Boolean)
            Dim size = area.Size
            Dim floater = If(area.Location = DockedLocation.Floating, area.Window.FindForm(), Nothing)
            If location = DockedLocation.Floating Then
                If floater Is Nothing Then
                    floater = New Form With {.Owner = HostControl.FindForm(), .ControlBox = False, .ShowInTaskbar = False,
                                             .FormBorderStyle = FormBorderStyle.SizableToolWindow}
                    area.Window.Dock = DockStyle.Fill
                    floater.Controls.Add(area.Window)
                    floater.Show()
                End If
            Else
                If floater Is Nothing AndAlso (location < DockedLocation.DockedLeft) <> (area.Location < DockedLocation.DockedLeft) Then
                    size = New Size(size.Height, size.Width)
                End If
                area.Window.Dock = If(fill, DockStyle.Fill, CType(location, DockStyle))
                HostControl.Controls.Add(area.Window)
                area.Window.SendToBack()
                floater?.Close()
            End If
            area.Location = location
            area.Size = size
        End Sub

        ' Writes each area: the docked ones from the outermost in, then the floating ones.
        Public Sub SaveAsXML(path As String)
            Dim docked = DockAreas.Where(Function(a) a.Location <> DockedLocation.Floating).
                OrderByDescending(Function(a) HostControl.Controls.GetChildIndex(a.Window)).ToList()
            Dim layout = <DockLayout/>
            For Each area In docked.Concat(DockAreas.Except(docked))
                layout.Add(<DockArea Guid=<%= area.Id %> Key=<%= area.Key %> DockedLocation=<%= area.Location %>
                               Fill=<%= area.Window.Dock = DockStyle.Fill %> Width=<%= area.Size.Width %> Height=<%= area.Size.Height %>/>)
            Next
            layout.Save(path)
        End Sub

        ' Puts each area back as saved, from the innermost out, so that each lands outside the ones before.
        Public Sub LoadFromXML(path As String)
            For Each saved In XElement.Load(path).<DockArea>.Reverse()
                Dim area = DockAreas.Find(Function(a) a.Id = New Guid(saved.@Guid))
                Place(area, [Enum].Parse(GetType(DockedLocation), saved.@DockedLocation), saved.@Fill = "true")
                area.Size = New Size(CInt(saved.@Width), CInt(saved.@Height))
            Next
        End Sub
    End Class

    Public Class DockAreasCollection
        Inherits List(Of DockAreaPane)

        Default Public Overloads ReadOnly Property Item(key As String) As DockAreaPane
            Get
                Return Find(Function(area) area.Key = key)
            End Get
        End Property
    End Class

    Public MustInherit Class DockablePaneBase
        Friend Area As DockAreaPane

        Public ReadOnly Property DockedState As DockedState
            Get
                Return If(Area.DockedLocation = DockedLocation.Floating, DockedState.Floating, DockedState.Docked)
            End Get
        End Property
    End Class

    Public Class DockableGroupPane
        Inherits DockablePaneBase

        Public ReadOnly Property DockAreaPane As DockAreaPane
            Get
                Return Area
            End Get
        End Property

        Public Sub Dock(side As DockedSide)
            Area.Manager.Move(Me, CType(side, DockedLocation))
        End Sub
    End Class

    ' A dock area: one WindowDockingArea on the host control, or floating.
    Public Class DockAreaPane
        Inherits DockableGroupPane

        Friend ReadOnly Id As Guid
        Friend Location As DockedLocation
        Friend Manager As UltraDockManager
        Friend Window As WindowDockingArea
        Private _size As Size

        Public Sub New(location As DockedLocation, id As Guid)
            Area = Me
            Me.Location = location
            Me.Id = id
        End Sub

        Public Property DockedBefore As Guid
        Public Property Key As String
        Public ReadOnly Property Panes As New List(Of DockablePaneBase)
        Public Property UnfilledSize As Size

        Public ReadOnly Property DockedLocation As DockedLocation
            Get
                Return Location
            End Get
        End Property

        ' The area's size on the form: its window less the splitter on its inner edge, which is the size of
        ' the DockableWindow that the window lays out.
        Public Property Size As Size
            Get
                Return If(Window Is Nothing, _size, Window.Controls(0).Size)
            End Get
            Set(value As Size)
                _size = value
                If Window Is Nothing Then Return
                Select Case Location
                    Case DockedLocation.Floating : Window.FindForm().ClientSize = value
                    Case DockedLocation.DockedTop, DockedLocation.DockedBottom : Window.Height = value.Height + WindowDockingArea.SplitterWidth
                    Case Else : Window.Width = value.Width + WindowDockingArea.SplitterWidth
                End Select
            End Set
        End Property
    End Class

    Public Class PaneSettings
        Public Property AllowClose As DefaultableBoolean
        Public Property AllowFloating As DefaultableBoolean
        Public Property AllowPin As DefaultableBoolean
        Public Property ShowCaption As DefaultableBoolean
    End Class

    ' A pane that docks one control.
    Public Class DockableControlPane
        Inherits DockablePaneBase

        Public Sub New(id As Guid, parentGroupId As Guid, parentGroupIndex As Integer, parentAreaId As Guid, parentAreaIndex As Integer)
        End Sub

        Public Property Control As Control
        Public Property MaximumSize As Size
        Public Property MinimumSize As Size
        Public Property OriginalControlBounds As Rectangle
        Public ReadOnly Property Settings As New PaneSettings
        Public Property Size As Size
        Public Property Text As String
    End Class

    Public Class PaneEventArgs
        Inherits EventArgs
        Public Property Pane As DockablePaneBase
    End Class

    Public Class BeforeDockChangeEventArgs
        Inherits PaneEventArgs
        Public Property NewDockedLocation As DockedLocation
        Public Property Cancel As Boolean
    End Class

End Namespace
