Public Class ster

    Private m_lbl As Boolean = True

    ''' <summary>
    ''' True shows the menu's labels, False leaves only the items' images.
    ''' </summary>
    Public Property lbl_m() As Boolean
        Get
            Return m_lbl
        End Get
        Set(ByVal value As Boolean)
            m_lbl = value
            For Each item As ToolStripItem In ms_menu.Items
                If value = True Then
                    item.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                Else
                    item.DisplayStyle = ToolStripItemDisplayStyle.Image
                End If
            Next
        End Set
    End Property

    ''' <summary>
    ''' Gives the window's client area the size in nr_w x nr_h.
    ''' </summary>
    Public Sub resise()
        Me.ClientSize = New Size(nr_w.Value, nr_h.Value)
    End Sub

    Private Sub nr_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nr_w.ValueChanged, nr_h.ValueChanged
        resise()
    End Sub

    Private Sub mi_size_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mi_size.Click
        rozmiar.Show()
        ' Show alone does not activate it under every window system, and only an active pop-up can lose focus.
        rozmiar.Activate()
    End Sub

    Private Sub mi_info_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mi_info.Click
        About.ShowDialog()
        About.Dispose()
    End Sub

End Class
