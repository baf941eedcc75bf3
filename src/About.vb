Imports System.Windows.Forms


Public NotInheritable Class About

    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' A missing key returns 1, leaving notices on.
        If GetSetting("GMG", "Settings", "new", 1) = 0 Then
            chb_new.Checked = False
        End If
        If ster.lbl_m = True Then
            chb_menu.Checked = True
        Else
            chb_menu.Checked = False
        End If

        ' Appends the version after the designer's product name.
        lbl_name.Text += rejestr.wersja()

    End Sub

    
    ''' <summary>
    ''' Runs on every close, Esc included, so choices are always kept.
    ''' </summary>
    Private Sub About_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        If chb_new.Checked = True Then
            SaveSetting("GMG", "Settings", "new", 1)
        Else
            SaveSetting("GMG", "Settings", "new", 0)
        End If
        If chb_menu.Checked = True Then
            ster.lbl_m = True
        Else
            ster.lbl_m = False
        End If
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

End Class
