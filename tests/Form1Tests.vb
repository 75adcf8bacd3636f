''' <summary>
''' One test a job of the puzzle, each driving Form1 as the program joins it: the form shown and
''' clicks raised on its own controls. Run under Xvfb (README).
''' </summary>
Public Class Form1Tests

    Private Const SoundFile As String = "/tmp/WindowsApplication1-sound.raw"

    <Fact>
    Public Sub StartOpensForm1WithItsPicturesAndTheTilesAt1232()
        Dim shown As String = Nothing
        Dim loaded As Boolean
        ' The entry point runs a message loop and does not return until the form closes. This
        ' timer fires inside that loop after 200 ms, reads the tiles and pictures, and then closes
        ' the form so that Invoke can return.
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                timer.Stop()
                Dim form = Application.OpenForms.OfType(Of WindowsApplication1.Form1)().FirstOrDefault()
                If form IsNot Nothing Then
                    shown = Tiles(form)
                    loaded = form.BackgroundImage IsNot Nothing AndAlso
                             form.Controls.OfType(Of PictureBox)().All(Function(box) box.Image IsNot Nothing)
                End If
                ' The first open form is closed even when no Form1 was found, which ends the loop
                ' so the test cannot hang.
                Application.OpenForms(0).Close()
            End Sub
        timer.Start()
        ' An empty string array is passed as the entry point's single argument.
        GetType(WindowsApplication1.Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        timer.Dispose()

        Assert.Equal("1232", shown)
        Assert.True(loaded)
    End Sub

    <Fact>
    Public Sub ClickingTheVisiblePictureShowsTheNextAnd4GoesBackTo1()
        Using form As New WindowsApplication1.Form1
            form.Show()
            For Each position In "ABCD"
                For click = 1 To 4
                    ' Images cycle 1, 2, 3, 4, then back to 1. A tile showing 4 gives 4 Mod 4 + 1
                    ' = 1, and one showing 3 gives 4, so four clicks per position walk the whole
                    ' cycle back to its start.
                    Dim expected = Shown(form, position) Mod 4 + 1
                    ClickTile(form, position)
                    Assert.Equal(expected, Shown(form, position))
                Next
            Next
        End Using
    End Sub

    <Fact>
    Public Sub CheckSaysSolvedOnlyWhenEveryPositionShowsImage1()
        Using form As New WindowsApplication1.Form1
            form.Show()
            Dim check = DirectCast(form.Controls("Button1"), Button)
            ' The tiles start as 1232, as the first test asserts, so this check must fail.
            Assert.Equal("錯了！請再嘗試！！加油！努力！", MessageOf(AddressOf check.PerformClick))

            ' A is skipped because it already shows 1. Each loop clicks at most three times before
            ' its position reaches 1.
            For Each position In "BCD"
                Do Until Shown(form, position) = 1
                    ClickTile(form, position)
                Loop
            Next
            Assert.Equal("恭喜您！完成了！！！", MessageOf(AddressOf check.PerformClick))
        End Using
    End Sub

    <Fact>
    Public Sub PlayLoopsSanpaOnTheSoundDeviceAndStopEndsIt()
        Environment.SetEnvironmentVariable("ALSA_CONFIG_PATH", Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "asound.conf"))
        Using form As New WindowsApplication1.Form1
            form.Show()
            Try
                DirectCast(form.Controls("Button3"), Button).PerformClick()
                ' The wait lets playback start writing to the sound file. Growth over the next 300
                ' ms shows the sound is still being played, that is looping, rather than played
                ' once and finished.
                Threading.Thread.Sleep(1500)
                Dim playing = New FileInfo(SoundFile).Length
                Threading.Thread.Sleep(300)
                Assert.True(New FileInfo(SoundFile).Length > playing, "sanpa is not looping")

                DirectCast(form.Controls("Button2"), Button).PerformClick()
                ' After Stop, the length is read once playback has settled and again 300 ms later.
                ' Equal lengths mean nothing more is being written.
                Threading.Thread.Sleep(300)
                Dim stopped = New FileInfo(SoundFile).Length
                Threading.Thread.Sleep(300)
                Assert.Equal(stopped, New FileInfo(SoundFile).Length)
            Finally
                ' Stop is clicked again and the file deleted even when an assertion fails, so
                ' later tests start with no sound running and no leftover file.
                DirectCast(form.Controls("Button2"), Button).PerformClick()
                File.Delete(SoundFile)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub HelpMenuShowsHowToPlay()
        Using form As New WindowsApplication1.Form1
            form.Show()
            Dim help = DirectCast(form.MainMenuStrip.Items("遊戲說明ToolStripMenuItem"), ToolStripMenuItem).DropDownItems("說明ToolStripMenuItem")
            Assert.Equal("將拼圖調整到正確位置，雖然按按鈕確定。 ", MessageOf(AddressOf help.PerformClick))
        End Using
    End Sub

    ''' <summary>Which of its four images (1 to 4) a position shows; exactly one must be visible.</summary>
    Private Shared Function Shown(ByVal form As Form, ByVal position As Char) As Integer
        ' Controls are named by position letter plus image number, such as "B3". Single throws if
        ' none or more than one of the four is visible.
        Return Enumerable.Range(1, 4).Single(Function(i) form.Controls(position & i).Visible)
    End Function

    Private Shared Function Tiles(ByVal form As Form) As String
        ' The four shown numbers are joined in order from A to D, such as "1232".
        Return String.Concat("ABCD".Select(Function(position) Shown(form, position)))
    End Function

    ''' <summary>Raises the Click event of the picture that a position shows, as a mouse click does.</summary>
    Private Shared Sub ClickTile(ByVal form As Form, ByVal position As Char)
        Dim tile = form.Controls(position & Shown(form, position))
        ' OnClick is protected and PictureBox has no PerformClick, so reflection calls OnClick to
        ' raise Click on the shown picture.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(tile, {EventArgs.Empty})
    End Sub

    ''' <summary>Runs an action and returns the text of the MsgBox that it opens, closing the box.</summary>
    Private Shared Function MessageOf(ByVal action As Action) As String
        Dim text As String = Nothing
        ' MsgBox blocks inside the action until the box is closed. This timer polls every 100 ms
        ' from within that modal loop, takes the text from the box form's non-public field and
        ' closes the box, which lets the action return.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                If box IsNot Nothing Then
                    timer.Stop()
                    text = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                    box.Close()
                End If
            End Sub
        timer.Start()
        action()
        timer.Dispose()
        ' Text stays Nothing if the action opened no box.
        Return text
    End Function
End Class
