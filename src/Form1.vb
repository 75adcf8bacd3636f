''' <summary>
''' Runs a click puzzle with four groups of four controls, A, B, C and D, where each group acts as a
''' four-position dial. Clicking a control hides it and shows the next one in its group, so the
''' groups are independent and can be turned in any order. Button1 checks whether every group has
''' returned to its first control and reports the result in a message box. Button3 starts looping
''' background audio from a resource, Button2 stops it, and the help menu item shows a short
''' instruction.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Moves group A from position 1 to 2; the control that is clicked always hides itself, so only
    ''' the newly shown control can take the next click in this group.
    ''' </summary>
    Private Sub A1_Click(ByVal sender As System.Object, _
                         ByVal e As System.EventArgs) Handles A1.Click
        A1.Visible = False
        A2.Visible = True

    End Sub

    Private Sub A2_Click(ByVal sender As System.Object, _
                         ByVal e As System.EventArgs) Handles A2.Click
        A2.Visible = False

        A3.Visible = True
    End Sub

    Private Sub A3_Click(ByVal sender As System.Object, _
                         ByVal e As System.EventArgs) Handles A3.Click
        A3.Visible = False

        A4.Visible = True

    End Sub

    ''' <summary>
    ''' Wraps group A back to position 1, so four clicks starting on A1 give A1→A2→A3→A4→A1.
    ''' </summary>
    Private Sub A4_Click(ByVal sender As System.Object, _
                         ByVal e As System.EventArgs) Handles A4.Click
        ' A4 must hide before A1 shows, or both would stay visible and the group would no longer
        ' show a single position.
        A4.Visible = False

        A1.Visible = True

    End Sub

    ''' <summary>
    ''' Group B follows the same 1→2→3→4→1 cycle as group A, with its own four controls.
    ''' </summary>
    Private Sub B1_Click(ByVal sender As System.Object, _
                         ByVal e As System.EventArgs) Handles B1.Click
        B1.Visible = False
        B2.Visible = True


    End Sub

    Private Sub B2_Click(ByVal sender As System.Object, _
                         ByVal e As System.EventArgs) Handles B2.Click
        B2.Visible = False
        B3.Visible = True


    End Sub

    Private Sub B3_Click(ByVal sender As System.Object, _
                         ByVal e As System.EventArgs) Handles B3.Click
        B3.Visible = False
        B4.Visible = True


    End Sub

    ''' <summary>
    ''' Closes the B cycle, making B1 visible again, which is the state Button1 looks for.
    ''' </summary>
    Private Sub B4_Click(ByVal sender As System.Object, _
                         ByVal e As System.EventArgs) Handles B4.Click
        B4.Visible = False
        B1.Visible = True


    End Sub

    Private Sub C1_Click(ByVal sender As System.Object, _
                         ByVal e As System.EventArgs) Handles C1.Click
        C1.Visible = False
        C2.Visible = True


    End Sub

    Private Sub C2_Click(ByVal sender As System.Object, _
                         ByVal e As System.EventArgs) Handles C2.Click
        C2.Visible = False
        C3.Visible = True


    End Sub

    Private Sub C3_Click(ByVal sender As System.Object, _
                         ByVal e As System.EventArgs) Handles C3.Click
        C3.Visible = False
        C4.Visible = True


    End Sub

    Private Sub C4_Click(ByVal sender As System.Object, _
                         ByVal e As System.EventArgs) Handles C4.Click
        C4.Visible = False
        C1.Visible = True


    End Sub

    Private Sub D1_Click(ByVal sender As System.Object, _
                         ByVal e As System.EventArgs) Handles D1.Click
        D1.Visible = False
        D2.Visible = True


    End Sub

    Private Sub D2_Click(ByVal sender As System.Object, _
                         ByVal e As System.EventArgs) Handles D2.Click
        D2.Visible = False
        D3.Visible = True


    End Sub

    Private Sub D3_Click(ByVal sender As System.Object, _
                         ByVal e As System.EventArgs) Handles D3.Click
        D3.Visible = False
        D4.Visible = True


    End Sub

    Private Sub D4_Click(ByVal sender As System.Object, _
                         ByVal e As System.EventArgs) Handles D4.Click
        D4.Visible = False
        D1.Visible = True


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only the four first-position controls are tested, so the success message needs A1, B1,
        ' C1 and D1 all visible at once; And evaluates every operand here.
        If A1.Visible = True And B1.Visible = True And C1.Visible = True And D1.Visible = True Then
            MsgBox("恭喜您！完成了！！！")
        Else
            MsgBox("錯了！請再嘗試！！加油！努力！")
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' BackgroundLoop returns at once and repeats the sound until Audio.Stop is called.
        My.Computer.Audio.Play _
       (My.Resources.sanpa, AudioPlayMode.BackgroundLoop)

    End Sub

    Private Sub 說明ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 說明ToolStripMenuItem.Click
        ' Shown from the help menu; it only displays text and leaves the puzzle state unchanged.
        MsgBox("將拼圖調整到正確位置，雖然按按鈕確定。 ")

    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Ends the looping sound that Button3 started.
        My.Computer.Audio.Stop()

    End Sub
End Class
