<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program's jobs through its own forms, joined as the program joins them: the default
''' instances of the test's thread, the main window's menu and the pop-up's own buttons.
''' </summary>
Public Class JobTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        GMG.My.Forms.ster.Close()
    End Sub

    Private Function OpenSize() As GMG.rozmiar
        GMG.My.Forms.ster.Show()
        GMG.My.Forms.ster.mi_size.PerformClick()
        Return GMG.My.Forms.rozmiar
    End Function

    ''' <summary>
    ''' Lets the window manager's answers arrive, for at most five seconds.
    ''' </summary>
    Private Sub WaitFor(ByVal done As Func(Of Boolean))
        Dim until = DateTime.Now.AddSeconds(5)
        Do Until done() OrElse DateTime.Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>
    ''' Opens Info from the main window's menu, runs onOpen on the dialog that opens, then presses OK.
    ''' </summary>
    Private Sub OpenInfo(ByVal onOpen As Action(Of GMG.About))
        Dim failure As Exception = New TimeoutException("Info did not open.")
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim dialog = Application.OpenForms.OfType(Of GMG.About)().FirstOrDefault()
                                   If dialog Is Nothing Then Return
                                   timer.Stop()
                                   Try
                                       onOpen(dialog)
                                       failure = Nothing
                                   Catch ex As Exception
                                       failure = ex
                                   End Try
                                   dialog.OKButton.PerformClick()
                               End Sub
        timer.Start()
        GMG.My.Forms.ster.Show()
        GMG.My.Forms.ster.mi_info.PerformClick()
        timer.Dispose()
        If failure IsNot Nothing Then Throw failure
    End Sub

    <Fact>
    Public Sub Start_ShowsTheMainWindow_AndClosingItEndsTheProgram()
        Dim main = GMG.My.Forms.ster
        Dim seen As String = Nothing
        AddHandler main.Shown, Sub()
                                   seen = main.mi_info.Text & " " & main.mi_size.Text & " " & main.nr_w.Value & " x " & main.nr_h.Value
                                   main.Close()
                               End Sub
        GMG.rejestr.Main()
        Assert.Equal("Info size 640 x 480", seen)
        Assert.True(main.IsDisposed)
    End Sub

    <Fact>
    Public Sub SizePresets_FillTheFields_ResizeTheWindow_AndClose()
        For Each preset In {"800 x 600", "1024 x 768", "640 x 480"}
            Dim popup = OpenSize()
            popup.Panel1.Controls.Cast(Of Button)().Single(Function(b) b.Text = preset).PerformClick()
            Dim main = GMG.My.Forms.ster
            Assert.Equal(preset, main.nr_w.Value & " x " & main.nr_h.Value)
            Assert.Equal(preset, main.ClientSize.Width & " x " & main.ClientSize.Height)
            Assert.True(popup.IsDisposed)
        Next
    End Sub

    <Fact>
    Public Sub FullScreen_TakesThePrimaryScreensSize()
        Dim popup = OpenSize()
        popup.bt_5.PerformClick()
        Dim screen = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Size
        Assert.Equal(screen, New Size(GMG.My.Forms.ster.nr_w.Value, GMG.My.Forms.ster.nr_h.Value))
        Assert.Equal(screen, GMG.My.Forms.ster.ClientSize)
        Assert.True(popup.IsDisposed)
    End Sub

    <Fact>
    Public Sub SizePopup_ClosesWhenItLosesFocus()
        Dim popup = OpenSize()
        WaitFor(Function() Form.ActiveForm Is popup)
        GMG.My.Forms.ster.Activate()
        WaitFor(Function() popup.IsDisposed)
        Assert.True(popup.IsDisposed)
    End Sub

    <Fact>
    Public Sub TypedSize_ResizesTheWindow()
        Dim main = GMG.My.Forms.ster
        main.Show()
        main.nr_w.Select()
        main.nr_w.Text = "900"
        main.nr_h.Select()
        main.nr_h.Text = "700"
        main.nr_w.Select()
        Assert.Equal(New Size(900, 700), main.ClientSize)
    End Sub

    <Fact>
    Public Sub Info_ShowsIconNameWithVersionAndDescription_EachTimeItOpens()
        Dim version = GetType(GMG.ster).Assembly.GetName().Version.ToString()
        For i = 1 To 2
            OpenInfo(Sub(d)
                         Assert.NotNull(d.pic_about.Image)
                         Assert.Matches("^\D+ " & Text.RegularExpressions.Regex.Escape(version) & "$", d.lbl_name.Text)
                         Assert.NotEqual("", d.txt_opis.Text)
                     End Sub)
        Next
    End Sub

    <Fact>
    Public Sub Info_NewVersionNotice_IsStoredAndShownNextTime()
        Try
            DeleteSetting("GMG", "Settings", "new")
        Catch ex As ArgumentException
        End Try
        OpenInfo(Sub(d)
                     Assert.True(d.chb_new.Checked)
                     d.chb_new.Checked = False
                 End Sub)
        Assert.Equal("0", GetSetting("GMG", "Settings", "new"))
        OpenInfo(Sub(d)
                     Assert.False(d.chb_new.Checked)
                     d.chb_new.Checked = True
                 End Sub)
        Assert.Equal("1", GetSetting("GMG", "Settings", "new"))
    End Sub

    <Fact>
    Public Sub Info_MenuLabels_FollowTheBoxWhenItCloses()
        Dim main = GMG.My.Forms.ster
        OpenInfo(Sub(d)
                     Assert.True(d.chb_menu.Checked)
                     d.chb_menu.Checked = False
                 End Sub)
        Assert.False(main.lbl_m)
        Assert.Equal(ToolStripItemDisplayStyle.Image, main.mi_size.DisplayStyle)
        OpenInfo(Sub(d)
                     Assert.False(d.chb_menu.Checked)
                     d.chb_menu.Checked = True
                 End Sub)
        Assert.Equal(ToolStripItemDisplayStyle.ImageAndText, main.mi_info.DisplayStyle)
    End Sub

End Class
