' Keeps an Infragistics dock area keyed "TOP" pinned to the form's top edge and keeps floating
' panes out of it. Two buttons save the dock layout to a fixed XML file and load it back.
Imports Infragistics.Win.UltraWinDock

Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub UltraDockManager1_AfterDockChange(sender As Object, e As PaneEventArgs) Handles UltraDockManager1.AfterDockChange
        ' Runs after every dock change, so the "TOP" area always returns to the top side.
        UltraDockManager1.DockAreas.Item("TOP").Dock(DockedSide.Top)
        ' The height is fixed at 40, and the width follows the form.
        UltraDockManager1.DockAreas.Item("TOP").DockAreaPane.Size = New Size(Me.Width, 40)
    End Sub

    Private Sub UltraDockManager1_BeforeDockChange(sender As Object, e As BeforeDockChangeEventArgs) Handles UltraDockManager1.BeforeDockChange
        If e.Pane.DockedState = Infragistics.Win.UltraWinDock.DockedState.Floating Then
            ' Only floating panes being dropped at the "TOP" area's location are refused.
            If e.NewDockedLocation.Equals(UltraDockManager1.DockAreas("TOP").DockAreaPane.DockedLocation) Then
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub UltraButton1_Click(sender As Object, e As EventArgs) Handles UltraButton1.Click
        Try
            UltraDockManager1.SaveAsXML("C:\DockTest.xml")
        Catch ex As UnauthorizedAccessException
            MessageBox.Show(ex.Message, UltraButton1.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub UltraButton2_Click(sender As Object, e As EventArgs) Handles UltraButton2.Click
        ' Does nothing if no layout has been saved yet.
        If System.IO.File.Exists("C:\DockTest.xml") Then
            UltraDockManager1.LoadFromXML("C:\DockTest.xml")
        End If
    End Sub
End Class
