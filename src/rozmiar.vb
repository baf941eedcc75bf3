''' <summary>
''' Popup of size presets for the ster form: each button writes a width and height into ster's nr_w
''' and nr_h, calls ster.resise, and closes the popup; losing focus also closes it.
''' </summary>
Public Class rozmiar

    Private Sub rozmiar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fixed pixel offsets from ster's corner, so the popup opens at the same spot relative to
        ' ster.
        Me.Left = ster.Left + 114
        Me.Top = ster.Top + 37
    End Sub

    Private Sub bt_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_2.Click
        ster.nr_w.Value = 640
        ster.nr_h.Value = 480
        ster.resise()
        Me.Close()
    End Sub

    Private Sub bt_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_3.Click
        ster.nr_w.Value = 800
        ster.nr_h.Value = 600
        ster.resise()
        Me.Close()
    End Sub
    Private Sub bt_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_4.Click
        ster.nr_w.Value = 1024
        ster.nr_h.Value = 768
        ster.resise()
        Me.Close()
    End Sub
    Private Sub bt_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_5.Click
        ' Right and Bottom of the primary screen equal its width and height, since its bounds
        ' start at 0,0.
        ster.nr_w.Value = My.Computer.Screen.Bounds.Right
        ster.nr_h.Value = My.Computer.Screen.Bounds.Bottom
        ster.resise()
        Me.Close()
    End Sub

    Private Sub rozmiar_Deactivate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        Me.Close()
    End Sub
End Class
