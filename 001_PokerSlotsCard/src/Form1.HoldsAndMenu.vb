' Handles the reel display, per-reel hold toggles and menu actions for the poker slots form, with
' each reel's hold state kept only in the text of its Label_Reel label. NormalSpins decodes a spin
' code into icon and name indices and clears every hold. The click handlers toggle holds through
' the LabelNclick methods, which refuse to set a hold while FirstSpin is False. Button_SendHolds
' reads those labels back into a message for DapiESP, and MI_ReSet returns the form and FirstSpin
' to their starting state.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Normal Spins"

    ''' <summary>
    ''' Reads five two-character fields at 1-based positions 4, 9, 14, 19 and 24, so each field
    ''' starts five characters after the last; for example, characters 4 and 5 go to MakeNumber for
    ''' reel 1. A code shorter than 25 characters yields short or empty fields.
    ''' </summary>
    Private Function NormalSpins(ByVal SpinCode As String)
        Dim Reel1SpinResult As Integer
        Dim Reel2SpinResult As Integer
        Dim Reel3SpinResult As Integer
        Dim Reel4SpinResult As Integer
        Dim Reel5SpinResult As Integer
        Reel1SpinResult = MakeNumber(Mid(SpinCode, 4, 2))
        Reel2SpinResult = MakeNumber(Mid(SpinCode, 9, 2))
        Reel3SpinResult = MakeNumber(Mid(SpinCode, 14, 2))
        Reel4SpinResult = MakeNumber(Mid(SpinCode, 19, 2))
        Reel5SpinResult = MakeNumber(Mid(SpinCode, 24, 2))

        ' Each reel's decoded value is used as an index into both SpinIcons and Returnitem, so the
        ' image and the label text shown for a reel come from the same index.
        Reel1.Image = SpinIcons(Reel1SpinResult).Image
        Reel2.Image = SpinIcons(Reel2SpinResult).Image
        Reel3.Image = SpinIcons(Reel3SpinResult).Image
        Reel4.Image = SpinIcons(Reel4SpinResult).Image
        Reel5.Image = SpinIcons(Reel5SpinResult).Image

        Label1.Text = Returnitem(Reel1SpinResult)
        Label2.Text = Returnitem(Reel2SpinResult)
        Label3.Text = Returnitem(Reel3SpinResult)
        Label4.Text = Returnitem(Reel4SpinResult)
        Label5.Text = Returnitem(Reel5SpinResult)

        ' Every hold is cleared after a spin is drawn, so holds must be picked again before the
        ' next Send Holds.
        Label_Reel1.Text = "" : Label_Reel1.BackColor = Color.WhiteSmoke : Label_Reel1.ForeColor = Color.Black
        Label_Reel2.Text = "" : Label_Reel2.BackColor = Color.WhiteSmoke : Label_Reel2.ForeColor = Color.Black
        Label_Reel3.Text = "" : Label_Reel3.BackColor = Color.WhiteSmoke : Label_Reel3.ForeColor = Color.Black
        Label_Reel4.Text = "" : Label_Reel4.BackColor = Color.WhiteSmoke : Label_Reel4.ForeColor = Color.Black
        Label_Reel5.Text = "" : Label_Reel5.BackColor = Color.WhiteSmoke : Label_Reel5.ForeColor = Color.Black
    End Function


#End Region
    ''' <summary>
    ''' The reel picture, the name label and the hold label of each reel all route to the same
    ''' LabelNclick method, so a click on any of the three toggles that reel's hold.
    ''' </summary>
    Private Sub Label_Reel1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_Reel1.Click
        Label1click()
    End Sub
    Private Sub Label_Reel2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_Reel2.Click
        Label2click()
    End Sub
    Private Sub Label_Reel3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_Reel3.Click
        Label3click()
    End Sub
    Private Sub Reel4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Reel4.Click
        Label4click()
    End Sub
    Private Sub Reel5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Reel5.Click
        Label5click()
    End Sub
    Private Sub Label1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.Click
        Label1click()
    End Sub
    Private Sub Label2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.Click
        Label2click()
    End Sub
    Private Sub Label3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.Click
        Label3click()
    End Sub
    Private Sub Label4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.Click
        Label4click()
    End Sub
    Private Sub Label5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label5.Click
        Label5click()
    End Sub

    Private Sub Reel1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Reel1.Click
        Label1click()
    End Sub
    Private Sub Reel2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Reel2.Click
        Label2click()
    End Sub
    Private Sub Reel3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Reel3.Click
        Label3click()
    End Sub
    Private Sub Label_Reel4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_Reel4.Click
        Label4click()
    End Sub
    Private Sub Label_Reel5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_Reel5.Click
        Label5click()
    End Sub

    Public Function Label1click()
        ' Clears the hold if it is already set or if FirstSpin is False, and sets it otherwise.
        ' While FirstSpin is False a click can only clear, so no hold can be set before that flag
        ' becomes True. The literal "HOLD" is the only record of the hold and is compared in
        ' Button_SendHolds_Click, so both places must use the same text.
        If Label_Reel1.Text = "HOLD" Or FirstSpin = False Then
            Label_Reel1.Text = "" : Label_Reel1.BackColor = Color.WhiteSmoke : Label_Reel1.ForeColor = Color.Black
        Else
            Label_Reel1.Text = "HOLD" : Label_Reel1.BackColor = Color.Black : Label_Reel1.ForeColor = Color.WhiteSmoke
        End If
    End Function

    Public Function Label2click()
        If Label_Reel2.Text = "HOLD" Or FirstSpin = False Then
            Label_Reel2.Text = "" : Label_Reel2.BackColor = Color.WhiteSmoke : Label_Reel2.ForeColor = Color.Black
        Else
            Label_Reel2.Text = "HOLD" : Label_Reel2.BackColor = Color.Black : Label_Reel2.ForeColor = Color.WhiteSmoke
        End If
    End Function

    Public Function Label3click()
        If Label_Reel3.Text = "HOLD" Or FirstSpin = False Then
            Label_Reel3.Text = "" : Label_Reel3.BackColor = Color.WhiteSmoke : Label_Reel3.ForeColor = Color.Black
        Else
            Label_Reel3.Text = "HOLD" : Label_Reel3.BackColor = Color.Black : Label_Reel3.ForeColor = Color.WhiteSmoke
        End If
    End Function
    Public Function Label4click()
        If Label_Reel4.Text = "HOLD" Or FirstSpin = False Then
            Label_Reel4.Text = "" : Label_Reel4.BackColor = Color.WhiteSmoke : Label_Reel4.ForeColor = Color.Black
        Else
            Label_Reel4.Text = "HOLD" : Label_Reel4.BackColor = Color.Black : Label_Reel4.ForeColor = Color.WhiteSmoke
        End If
    End Function
    Public Function Label5click()
        If Label_Reel5.Text = "HOLD" Or FirstSpin = False Then
            Label_Reel5.Text = "" : Label_Reel5.BackColor = Color.WhiteSmoke : Label_Reel5.ForeColor = Color.Black
        Else
            Label_Reel5.Text = "HOLD" : Label_Reel5.BackColor = Color.Black : Label_Reel5.ForeColor = Color.WhiteSmoke
        End If
    End Function

    ''' <summary>
    ''' Sends the chosen holds and, only when DapiESP returns True, runs HoldsButtons. On a False
    ''' result it shows a message and changes nothing else.
    ''' </summary>
    Private Sub Button_SendHolds_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_SendHolds.Click
        ' Disabled for the length of the send and turned back on only after HoldsButtons has run,
        ' or after the timeout message when the send fails.
        Button_SendHolds.Enabled = False

        Dim Hold1 As Integer
        Dim Hold2 As Integer
        Dim Hold3 As Integer
        Dim Hold4 As Integer
        Dim Hold5 As Integer

        ' A reel counts as held only when its label text is exactly "HOLD"; any other text,
        ' including an empty label, gives 0.
        If Label_Reel1.Text = "HOLD" Then Hold1 = 1 Else Hold1 = 0
        If Label_Reel2.Text = "HOLD" Then Hold2 = 1 Else Hold2 = 0
        If Label_Reel3.Text = "HOLD" Then Hold3 = 1 Else Hold3 = 0
        If Label_Reel4.Text = "HOLD" Then Hold4 = 1 Else Hold4 = 0
        If Label_Reel5.Text = "HOLD" Then Hold5 = 1 Else Hold5 = 0

        If DapiESP(TB_HostName.Text, "I hold " & Hold1.ToString & "," & Hold2.ToString & "," & Hold3.ToString & "," & Hold4.ToString & "," & Hold5.ToString, 5000) Then
            HoldsButtons()
        Else
            MsgBox("DapiTimeOut... Please try again")
        End If
        Button_SendHolds.Enabled = True
    End Sub

    Private Sub MI_ViewPayouts_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MI_ViewPayouts.Click
        ' The menu item's own text serves as the toggle state, so changing either caption string
        ' here stops the switch from working. The form takes its size from the GB_LargeSize or
        ' GB_SmallSize control rather than from fixed numbers.
        If MI_ViewPayouts.Text = "Show Payouts" Then
            MI_ViewPayouts.Text = "Hide Payouts"
            Me.Size = GB_LargeSize.Size
        Else
            MI_ViewPayouts.Text = "Show Payouts"
            Me.Size = GB_SmallSize.Size
        End If
    End Sub

    Private Sub MI_AlwaysOnTop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MI_AlwaysOnTop.Click
        ' The checkmark and TopMost are always flipped together, so the checkmark reflects whether
        ' the form stays above other windows.
        If MI_AlwaysOnTop.Checked = True Then
            Me.TopMost = False
            MI_AlwaysOnTop.Checked = False
        Else
            Me.TopMost = True
            MI_AlwaysOnTop.Checked = True
        End If
    End Sub

    Private Sub MI_ReSet_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MI_ReSet.Click
        Dim c As Integer
        ' Nothing is reset unless the user answers Yes. The form ends with only Button_Register
        ' enabled and visible, an empty host name, zero points, blank reels, and no holds or reel
        ' names.
        If MsgBox("Are you sure ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Button_Register.Enabled = True
            TB_HostName.Clear()
            Button_StartSpin.Enabled = False
            Button_SendHolds.Enabled = False
            Button_FinalSpin.Enabled = False
            TB_HostName.SendToBack()
            Button_Register.Visible = True
            TB_Points.Text = "0"
            Reel1.Image = PB_Blank.Image
            Reel2.Image = PB_Blank.Image
            Reel3.Image = PB_Blank.Image
            Reel4.Image = PB_Blank.Image
            Reel5.Image = PB_Blank.Image

            Label_Reel1.Text = "" : Label_Reel1.BackColor = Color.WhiteSmoke : Label_Reel1.ForeColor = Color.Black
            Label_Reel2.Text = "" : Label_Reel2.BackColor = Color.WhiteSmoke : Label_Reel2.ForeColor = Color.Black
            Label_Reel3.Text = "" : Label_Reel3.BackColor = Color.WhiteSmoke : Label_Reel3.ForeColor = Color.Black
            Label_Reel4.Text = "" : Label_Reel4.BackColor = Color.WhiteSmoke : Label_Reel4.ForeColor = Color.Black
            Label_Reel5.Text = "" : Label_Reel5.BackColor = Color.WhiteSmoke : Label_Reel5.ForeColor = Color.Black
            Label1.Text = ""
            Label2.Text = ""
            Label3.Text = ""
            Label4.Text = ""
            Label5.Text = ""
            ' Setting FirstSpin back to False makes the LabelNclick methods refuse new holds until
            ' that flag is set True again.
            FirstSpin = False
            Button_StartSpin.BackColor = Control.DefaultBackColor
            Button_StartSpin.ForeColor = Control.DefaultForeColor

            Button_SendHolds.BackColor = Control.DefaultBackColor
            Button_SendHolds.ForeColor = Control.DefaultForeColor
            Button_SendHolds.Text = "Send Holds"

            Button_FinalSpin.BackColor = Control.DefaultBackColor
            Button_FinalSpin.ForeColor = Control.DefaultForeColor


            ' Resets payout entries 1 through 12 to "0", so Payouts must have indices up to 12.
            For c = 1 To 12
                Payouts(c).Text = "0"
            Next
        End If

    End Sub

    Private Sub MI_Exit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MI_Exit.Click
        ' Closing the form through Me.Close raises the normal FormClosing and FormClosed events
        ' rather than ending the process directly.
        Me.Close()
    End Sub

End Class
