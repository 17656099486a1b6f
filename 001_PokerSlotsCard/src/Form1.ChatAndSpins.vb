' Runs a card-slots game carried in chat text. On load it starts the Dapi session, binds 53 card
' picture boxes and 12 payout boxes into shared arrays, and lists up to five windows to choose
' from. Register reads the captured text to find the host, sends them "Register me!" and picks up
' any free-game credits. Start Spin and Final Spin each recapture the text into RTB_Temp, find the
' host's latest FIRST or FINAL line, pass its 25-character cards field to NormalSpins and read the
' credits after it; only the start path also refreshes the payout table. TB_HostName, filled by
' Register, drives every later search, and the button colours cycle Start, Send Holds, Final to
' mark the next step.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Form_Load"
    ''' <summary>
    ''' Order matters here: SetControlArray runs before anything indexes SpinIcons or Payouts, and
    ''' the refresh click at the end asks for the window list only after DapiStart has been called.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Me.Text & " v1.01"
        Me.Size = GB_SmallSize.Size
        DapiStart("PokerSlotsCard")
        SetControlArray()
        GB_WindowSelect.BringToFront()
        Button_dapiRefresh.PerformClick()
    End Sub

    Private Sub Form1_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Closed
        ' Pairs with the DapiStart call made in Form1_Load.
        DapiStop()
    End Sub
#End Region

#Region "Create an array for the labels"
    ''' <summary>
    ''' Copies designer controls into the shared arrays so other code can reach them by number.
    ''' SpinIcons runs 0 to 52, the same range Returnitem names (0 Joker, 1 to 52 cards). Payouts
    ''' uses 1 to 12 and leaves slot 0 empty, matching the slots GetPayouts fills.
    ''' </summary>
    Public Sub SetControlArray()

        SpinIcons(0) = PictureBox00
        SpinIcons(1) = PictureBox1
        SpinIcons(2) = PictureBox2
        SpinIcons(3) = PictureBox3
        SpinIcons(4) = PictureBox4
        SpinIcons(5) = PictureBox5
        SpinIcons(6) = PictureBox6
        SpinIcons(7) = PictureBox7
        SpinIcons(8) = PictureBox8
        SpinIcons(9) = PictureBox9
        SpinIcons(10) = PictureBox10
        SpinIcons(11) = PictureBox11
        SpinIcons(12) = PictureBox12
        SpinIcons(13) = PictureBox13
        SpinIcons(14) = PictureBox14
        SpinIcons(15) = PictureBox15
        SpinIcons(16) = PictureBox16
        SpinIcons(17) = PictureBox17
        SpinIcons(18) = PictureBox18
        SpinIcons(19) = PictureBox19
        SpinIcons(20) = PictureBox20
        SpinIcons(21) = PictureBox21
        SpinIcons(22) = PictureBox22
        SpinIcons(23) = PictureBox23
        SpinIcons(24) = PictureBox24
        SpinIcons(25) = PictureBox25
        SpinIcons(26) = PictureBox26
        SpinIcons(27) = PictureBox27
        SpinIcons(28) = PictureBox28
        SpinIcons(29) = PictureBox29
        SpinIcons(30) = PictureBox30
        SpinIcons(31) = PictureBox31
        SpinIcons(32) = PictureBox32
        SpinIcons(33) = PictureBox33
        SpinIcons(34) = PictureBox34
        SpinIcons(35) = PictureBox35
        SpinIcons(36) = PictureBox36
        SpinIcons(37) = PictureBox37
        SpinIcons(38) = PictureBox38
        SpinIcons(39) = PictureBox39
        SpinIcons(40) = PictureBox40
        SpinIcons(41) = PictureBox41
        SpinIcons(42) = PictureBox42
        SpinIcons(43) = PictureBox43
        SpinIcons(44) = PictureBox44
        SpinIcons(45) = PictureBox45
        SpinIcons(46) = PictureBox46
        SpinIcons(47) = PictureBox47
        SpinIcons(48) = PictureBox48
        SpinIcons(49) = PictureBox49
        SpinIcons(50) = PictureBox50
        SpinIcons(51) = PictureBox51
        SpinIcons(52) = PictureBox52

        Payouts(1) = PayOut1
        Payouts(2) = PayOut2
        Payouts(3) = PayOut3
        Payouts(4) = PayOut4
        Payouts(5) = PayOut5
        Payouts(6) = PayOut6
        Payouts(7) = PayOut7
        Payouts(8) = PayOut8
        Payouts(9) = PayOut9
        Payouts(10) = PayOut10
        Payouts(11) = PayOut11
        Payouts(12) = PayOut12
    End Sub
#End Region

#Region "Button - Who is the Dealer"

    ''' <summary>
    ''' The button stays disabled until at least 300 ms have passed since t0, which is taken before
    ''' the send. If DapiSpeak itself took 300 ms or more, the loop exits at once. The busy loop
    ''' holds the UI thread while it waits.
    ''' </summary>
    Private Sub Button_WTG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_WTG.Click
        Button_WTG.Enabled = False
        t0 = Now
        DapiSpeak("WTG ´", 5000)
        t1 = Now
        Dim duration1 As TimeSpan = t1.Subtract(t0)
        Do While duration1.TotalMilliseconds < 300
            t1 = Now
            duration1 = t1.Subtract(t0)
        Loop
        Button_WTG.Enabled = True
    End Sub

#End Region

#Region "Button - Good Luck Everyone"

    ''' <summary>
    ''' Same 300 ms hold as the WTG handler, timed with t2 and t3 instead.
    ''' </summary>
    Private Sub Button_GoodLuck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_GoodLuck.Click
        Button_GoodLuck.Enabled = False
        t2 = Now
        DapiSpeak("Good Luck Everyone ´", 5000)
        t3 = Now
        Dim duration1 As TimeSpan = t3.Subtract(t2)
        Do While duration1.TotalMilliseconds < 300
            t3 = Now
            duration1 = t3.Subtract(t2)
        Loop
        Button_GoodLuck.Enabled = True
    End Sub
#End Region

#Region "Button - Thank you for hosting"

    Private Sub Button_TYforHosting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_TYforHosting.Click
        Button_TYforHosting.Enabled = False
        ' An empty host name only shows the error; no message is sent and there is no wait.
        If TB_HostName.Text = "" Then
            MsgBox("Error, No Host Name")
        Else
            t4 = Now
            ' When DapiIsButtonActive(10) is true, the thanks is spoken with the name inside the
            ' text. Otherwise it goes through DapiESP addressed to the host.
            If DapiIsButtonActive(10) Then
                DapiSpeak("Thank you for hosting " & TB_HostName.Text & "·", 5000)
            Else
                DapiESP(TB_HostName.Text, "Thank you for hosting ·", 5000)
            End If
            t5 = Now
            Dim duration1 As TimeSpan = t5.Subtract(t4)
            Do While duration1.TotalMilliseconds < 300
                t5 = Now
                duration1 = t5.Subtract(t4)
            Loop
        End If
        Button_TYforHosting.Enabled = True
    End Sub
#End Region

#Region "View Window Select"
    Private Sub MI_ViewWindowSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_ViewWindowSelect.Click
        GB_WindowSelect.BringToFront()
        GB_WindowSelect.Enabled = True
        GB_WindowSelect.Visible = True
    End Sub

    ''' <summary>
    ''' Hiding and disabling the group gives the form's other controls back; MI_ViewWindowSelect
    ''' shows it again.
    ''' </summary>
    Private Sub Button_ExitWindowSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ExitWindowSelect.Click
        GB_WindowSelect.SendToBack()
        GB_WindowSelect.Enabled = False
        GB_WindowSelect.Visible = False
    End Sub

#Region "Button - Refresh Window List"
    ''' <summary>
    ''' Fills TextBox11 to TextBox15 with up to five window names and enables the matching radio
    ''' button only for each non-empty slot.
    ''' </summary>
    Private Sub Button_dapiRefresh_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button_dapiRefresh.Click
        Dim DapiLabels = New String(Chr(0), 32678)
        Dim Info As String
        Info = DapiGetVZWindowList(DapiLabels, Len(DapiLabels), 1000)
        ' The reply is cut into fixed 8-character slots starting at 1, 10, 19, 28 and 37, one
        ' character apart. For example, a 17-character reply fills only the first two boxes, since
        ' Mid past the end gives an empty string.
        TextBox11.Text = Mid(Info, 1, 8)
        TextBox12.Text = Mid(Info, 10, 8)
        TextBox13.Text = Mid(Info, 19, 8)
        TextBox14.Text = Mid(Info, 28, 8)
        TextBox15.Text = Mid(Info, 37, 8)

        ' This runs RadioButton6_Click, so every refresh calls DapiSetVZWindow(0) before any of
        ' the five slots can be chosen.
        RadioButton6.PerformClick()

        If TextBox11.Text = "" Then
            RadioButton1.Enabled = False
        Else
            RadioButton1.Enabled = True
            ' DapiLabels is reused as a scratch copy of the slot text, so the label can be written
            ' first and the name appended after it. The boxes then hold the labelled text, not the
            ' bare 8-character slot.
            DapiLabels = TextBox11.Text
            TextBox11.Text = "1st Avie Logged in - "
            TextBox11.AppendText(DapiLabels)
        End If
        If TextBox12.Text = "" Then
            RadioButton2.Enabled = False
        Else
            RadioButton2.Enabled = True
            DapiLabels = TextBox12.Text
            TextBox12.Text = "2nd Avie Logged in - "
            TextBox12.AppendText(DapiLabels)
        End If
        If TextBox13.Text = "" Then
            RadioButton3.Enabled = False
        Else
            RadioButton3.Enabled = True
            DapiLabels = TextBox13.Text
            TextBox13.Text = "3rd Avie Logged in - "
            TextBox13.AppendText(DapiLabels)
        End If
        If TextBox14.Text = "" Then
            RadioButton4.Enabled = False
        Else
            RadioButton4.Enabled = True
            DapiLabels = TextBox14.Text
            TextBox14.Text = "4th Avie Logged in - "
            TextBox14.AppendText(DapiLabels)
        End If
        If TextBox15.Text = "" Then
            RadioButton5.Enabled = False
        Else
            RadioButton5.Enabled = True
            DapiLabels = TextBox15.Text
            TextBox15.Text = "5th Avie Logged in - "
            TextBox15.AppendText(DapiLabels)
        End If
    End Sub
#End Region

    ''' <summary>
    ''' RadioButton1 to RadioButton5 pick windows 1 to 5, in the same order as TextBox11 to
    ''' TextBox15.
    ''' </summary>
    Private Sub RadioButton1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButton1.Click
        DapiSetVZWindow(1)
    End Sub

    Private Sub RadioButton2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButton2.Click
        DapiSetVZWindow(2)
    End Sub

    Private Sub RadioButton3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButton3.Click
        DapiSetVZWindow(3)
    End Sub

    Private Sub RadioButton4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButton4.Click
        DapiSetVZWindow(4)
    End Sub

    Private Sub RadioButton5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButton5.Click
        DapiSetVZWindow(5)
    End Sub

    Private Sub RadioButton6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButton6.Click
        DapiSetVZWindow(0)
    End Sub

#End Region

#Region "Button - Register"
    Private Sub Button_Register_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Register.Click
        Button_Register.Enabled = False
        Dim instrreply As Integer
        Dim instrreply2 As Integer
        Dim instrreply3 As Integer
        Dim temp As Integer

        ' The button is re-enabled on each failure path; on success it is hidden instead.
        If DapiIsVZThere() = False Then
            MsgBox("VZones is not running")
            Button_Register.Enabled = True
            Exit Sub
        End If

        Dim DapiLabels2 = New String(Chr(0), 32678)
        instrreply = 1
        instrreply2 = 1
        instrreply3 = 1
        temp = 1

        RTB_Temp.Text = DapiGetText(DapiLabels2, Len(DapiLabels2), 1500)
        ' A capture of five characters or fewer is handled like a failed read and falls through to
        ' the DapiTimeOut message at the end.
        If RTB_Temp.TextLength > 5 Then
            TB_HostName.Text = ""
            ' Every path inside this Do leaves the Sub, or the Do when "Register me!" can't be
            ' sent, so it runs once. The text is searched as if its last line ended in CR LF too.
            Do
                ' instrreply walks to the last ": Your dealer is " in the text, while temp keeps
                ' the match before it, or 0 when there is only one. With no match, instrreply
                ' stays 0 and no host is set.
                instrreply = 0
                instrreply2 = 1
                Do While instrreply2 > 0
                    instrreply2 = InStr(instrreply + 1, RTB_Temp.Text, ": Your dealer is ") 'finds the host's dealer line
                    If instrreply2 > 0 Then
                        temp = instrreply
                        instrreply = instrreply2
                    End If
                Loop
                If instrreply > 0 Then
                    ' Each line feed found before the dealer line moves temp forward, so temp ends
                    ' on the line feed just ahead of that line, or at 0 when it is the first line.
                    ' The appended CR LF guarantees a line feed to stop on, so the loop ends.
                    instrreply3 = temp
                    'find the start of the line
                    Do While instrreply3 < instrreply
                        instrreply3 = InStr(temp + 1, RTB_Temp.Text & vbCrLf, Chr(10))
                        If instrreply3 < instrreply Then
                            temp = instrreply3 'end of the line before this
                        End If
                    Loop
                    'Now find last Host name on the list before you hosted
                    instrreply3 = InStr(temp + 1, RTB_Temp.Text, ": ") 'find first :
                    ' The host is the text from the line start up to the first ": ". For example,
                    ' a line feed at 50 and ": " at 54 give Mid(text, 51, 3), the name at
                    ' positions 51 to 53.
                    TB_HostName.Text = Mid(RTB_Temp.Text, temp + 1, instrreply3 - temp - 1)
                End If

                If TB_HostName.Text = "" Then
                    MsgBox("Error No Host Found")
                    Button_Register.Enabled = True
                    Exit Sub
                Else
                    ' A False reply leaves the Do, so this failure ends at the DapiTimeOut message
                    ' rather than on the success path.
                    If Not DapiESP(TB_HostName.Text, "Register me!", 5000) Then Exit Do
                    ' The credits reply is searched for in the text captured before "Register me!"
                    ' was sent, from the dealer line onward. Only a reply already present there
                    ' updates TB_Points; otherwise it keeps its old value.
                    instrreply = InStr(temp + 1, RTB_Temp.Text, Chr(10) & TB_HostName.Text & ": The pokermachine is programmed for free games! Click 'Free Game' to activate your Free-Game-Mode! Amount of credits you get: ") 'finds the host's free game reply with the credits
                    If instrreply > 0 Then
                        temp = InStr(instrreply, RTB_Temp.Text, "credits you get: ")
                        ' 17 is the length of "credits you get: ", so temp lands on the first
                        ' character of the amount. The amount runs up to the next line feed.
                        temp = temp + 17
                        instrreply = InStr(temp, RTB_Temp.Text & vbCrLf, Chr(10))
                        TB_Points.Text = Mid(RTB_Temp.Text, temp, instrreply - temp) 'should get credits
                    End If
                    'hide register button and show other buttons
                    Button_StartSpin.Enabled = True
                    Button_SendHolds.Enabled = True
                    Button_FinalSpin.Enabled = True
                    Button_Register.SendToBack()
                    Button_Register.Visible = False
                    ' FinalButtons runs after the enables above, so Send Holds ends up disabled
                    ' again and Start Spin is highlighted as the next step.
                    FinalButtons()
                    Exit Sub
                End If
            Loop
        End If
        MsgBox("DapiTimeOut... Please try again")
        Button_Register.Enabled = True
    End Sub
#End Region

#Region "Convert to a Usable Array"

#Region "Convert string to a number"
    ''' <summary>
    ''' Keeps only characters with codes 48 to 57, the digits, in their order. For example, "a1b23"
    ''' gives "123" and "x" gives 0. The digits come back as a string, leading zeros included.
    ''' </summary>
    Private Function MakeNumber(ByVal code As String)
        Dim i As Integer
        Dim ascii As Integer
        Dim newnumber As String
        For i = 1 To code.Length
            ascii = Asc(Mid(code, i, 1))
            If ascii > 47 And ascii < 58 Then
                newnumber = newnumber & Mid(code, i, 1)
            End If
        Next i
        If newnumber = "" Then
            MakeNumber = 0
        Else
            MakeNumber = newnumber
        End If
    End Function
#End Region

#Region "Rename Icon number"
    ''' <summary>
    ''' Maps 0 to 52 to a card name. 0 is the Joker, and each suit takes 13 numbers: Spades 1 to 13,
    ''' Clubs 14 to 26, Dimonds 27 to 39, Hearts 40 to 52, each running Ace, 2 to 10, Jack, Queen,
    ''' King. Any other number gives an empty string.
    ''' </summary>
    Private Function Returnitem(ByVal Spin As Integer)
        Select Case Spin
            Case 0
                Returnitem = "Joker"
            Case 1
                Returnitem = "Ace of Spades"
            Case 2, 3, 4, 5, 6, 7, 8, 9, 10
                Returnitem = Spin.ToString & " of Spades"
            Case 11
                Returnitem = "Jack of Spades"
            Case 12
                Returnitem = "Queen of Spades"
            Case 13
                Returnitem = "King of Spades"
            Case 14
                Returnitem = "Ace of Clubs"
            Case 15, 16, 17, 18, 19, 20, 21, 22, 23
                ' Subtracting 13 turns 15 into "2 of Clubs" and 23 into "10 of Clubs"; the later
                ' suits subtract 26 and 39 the same way.
                Returnitem = (Spin - 13).ToString & " of Clubs"
            Case 24
                Returnitem = "Jack of Clubs"
            Case 25
                Returnitem = "Queen of Clubs"
            Case 26
                Returnitem = "King of Clubs"
            Case 27
                Returnitem = "Ace of Dimonds"
            Case 28, 29, 30, 31, 32, 33, 34, 35, 36
                Returnitem = (Spin - 26).ToString & " of Dimonds"
            Case 37
                Returnitem = "Jack of Dimonds"
            Case 38
                Returnitem = "Queen of Dimonds"
            Case 39
                Returnitem = "King of Dimonds"
            Case 40
                Returnitem = "Ace of Hearts"
            Case 41, 42, 43, 44, 45, 46, 47, 48, 49
                Returnitem = (Spin - 39).ToString & " of Hearts"
            Case 50
                Returnitem = "Jack of Hearts"
            Case 51
                Returnitem = "Queen of Hearts"
            Case 52
                Returnitem = "King of Hearts"
            Case Else
                Returnitem = ""
        End Select
    End Function
#End Region
#End Region

#Region "Button - Start Spin"
    Private Sub Button_StartSpin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_StartSpin.Click
        Button_StartSpin.Enabled = False
        ' RTB_Temp is cleared and refilled from DapiGetText before StartSpins runs. StartSpins
        ' reads only RTB_Temp, so the spins come from this fresh capture.
        RTB_Temp.Clear()
        'clear last spins
        Dim DapiLabels As String = New String(Chr(0), 32678)
        RTB_Temp.Text = DapiGetText(DapiLabels, Len(DapiLabels), 5000)
        StartSpins()
        Button_StartSpin.Enabled = True
    End Sub
#End Region

#Region "Check for Payouts"
    ''' <summary>
    ''' Loads the host's latest "Payouts:" line into Payouts(1) to Payouts(12), splitting on colons.
    ''' TB_HostName must already be set.
    ''' </summary>
    Private Function GetPayouts()
        Dim instrreply As Integer
        Dim instrreply2 As Integer
        instrreply2 = 1
        instrreply = 1

        ' instrreply2 ends one past the last match, or stays 1 when there is none, which skips all
        ' the parsing below.
        Do While instrreply > 0
            instrreply = InStr(instrreply2, RTB_Temp.Text, Chr(10) & TB_HostName.Text & ": Payouts:") 'finds the host's last Payouts line
            If instrreply > 0 Then
                instrreply2 = instrreply + 1
            End If
        Loop
        If instrreply2 > 1 Then

            instrreply = InStr(instrreply2, RTB_Temp.Text, ": Payouts:")
            ' 10 is the length of ": Payouts:", so instrreply points at the first field.
            instrreply = instrreply + 10

            Dim newline As Integer
            ' If no line feed follows, newline is 0 and no field is read, so the Payouts line must
            ' not be the last line of the text.
            newline = InStr(instrreply, RTB_Temp.Text, Chr(10))    'end of the line after this
            instrreply2 = InStr(instrreply, RTB_Temp.Text, ":")    'found next :

            Dim i As Integer = 1
            ' Each colon before the line feed closes one field, and at most 12 are stored. The
            ' trailing field then goes into Payouts(i), so i ends equal to the field count. For
            ' example, "a:b:c" followed by a line feed gives i = 3, with a, b and c in slots 1 to
            ' 3.
            Do While i < 13 And instrreply2 > 0 And instrreply2 <= newline
                Payouts(i).Text = Mid(RTB_Temp.Text, instrreply, instrreply2 - instrreply)
                instrreply = instrreply2 + 1
                instrreply2 = InStr(instrreply, RTB_Temp.Text, ":") 'finds next :
                i = i + 1
            Loop
            If instrreply < newline And i < 13 Then
                Payouts(i).Text = Mid(RTB_Temp.Text, instrreply, newline - instrreply)
            End If

            ' With 10 fields, field 10 goes to slot 12 and fields 1 to 9 move to slots 2 to 10,
            ' leaving slots 1 and 11 as "N/A". Copying from the top slot down reads each value
            ' before it is overwritten. With 12 fields, neither branch runs.
            If i = 10 Then
                Payouts(12).Text = Payouts(10).Text
                For cc As Integer = 1 To 9
                    Payouts(11 - cc).Text = Payouts(10 - cc).Text
                Next cc
                Payouts(1).Text = "N/A"
                Payouts(11).Text = "N/A"
            ElseIf i = 11 Then
                Payouts(12).Text = Payouts(11).Text
                instrreply = 1
                instrreply2 = 1
                ' Finds the host's last "No Joker in pack" line. A "Joker Card is Active" line
                ' after it, or anywhere when there is none, makes slot 11 "N/A" and keeps fields 1
                ' to 10 in place. Otherwise fields 1 to 10 shift to slots 2 to 11 and slot 1
                ' becomes "N/A".
                Do While instrreply > 0
                    instrreply = InStr(instrreply2, RTB_Temp.Text, Chr(10) & TB_HostName.Text & ": No Joker in pack") 'finds the host's last No Joker line
                    If instrreply > 0 Then
                        instrreply2 = instrreply + 1
                    End If
                Loop
                If InStr(instrreply2, RTB_Temp.Text, Chr(10) & TB_HostName.Text & ": Joker Card is Active") > 0 Then
                    'everythings working
                    Payouts(11).Text = "N/A"
                Else
                    For cc As Integer = 1 To 10
                        Payouts(12 - cc).Text = Payouts(11 - cc).Text
                    Next cc
                    Payouts(1).Text = "N/A"
                End If
            End If
        End If
    End Function
#End Region

#Region "Begin Spins"
    Private Function StartSpins()
        ' Payouts are refreshed first; then the host's latest "ESP from <host>: FIRST:" line is
        ' located.
        GetPayouts()

        Dim instrreply As Integer
        Dim instrreply2 As Integer
        instrreply2 = 1
        instrreply = 1

        Do While instrreply > 0
            instrreply = InStr(instrreply2, RTB_Temp.Text, Chr(10) & "ESP from " & TB_HostName.Text & ": FIRST:") 'finds the host's last FIRST line
            If instrreply > 0 Then
                instrreply2 = instrreply + 1
            End If
        Loop
        ' A ": FINAL:" from any speaker after that FIRST line, or anywhere when there is no FIRST
        ' line, prompts a switch. Yes hands over to FinalSpins, which does its own search and sets
        ' the buttons.
        If InStr(instrreply2, RTB_Temp.Text, ": FINAL:") > 0 Then
            Dim Answer As MsgBoxResult
            Answer = MsgBox("There are Newer Final spins, Do you want to Spin the Finals instead ?", MsgBoxStyle.YesNo)
            If Answer = MsgBoxResult.Yes Then
                FinalSpins()
                Exit Function
            End If
        End If
        If instrreply2 > 1 Then
            instrreply = InStr(instrreply2, RTB_Temp.Text, ": FIRST:")
            ' 8 is the length of ": FIRST:". The cards field runs to the next colon and must be
            ' exactly 25 characters; otherwise the same error is shown as for a missing line.
            instrreply = instrreply + 8
            instrreply2 = InStr(instrreply, RTB_Temp.Text, ":")
            If instrreply2 - instrreply = 25 Then
                NormalSpins(Mid(RTB_Temp.Text, instrreply, instrreply2 - instrreply))
                ' Credits start three characters after the colon that ends the cards field and
                ' stop before the character ahead of the line feed, e.g. a colon at 100 and a line
                ' feed at 110 give positions 103 to 108. A last line is read as if it ended in
                ' CR LF.
                instrreply = instrreply2 + 3
                instrreply2 = InStr(instrreply, RTB_Temp.Text & vbCrLf, Chr(10))
                instrreply2 = instrreply2 - 1
                TB_Points.Text = Mid(RTB_Temp.Text, instrreply, instrreply2 - instrreply)
                ' StartButtons highlights Send Holds as the next step, and FirstSpin = True
                ' records that the shown cards came from a FIRST line.
                StartButtons()
                FirstSpin = True
            Else
                MsgBox("Error, No First Spins Found")
            End If
        Else
            MsgBox("Error, No First Spins Found")
        End If
    End Function
#End Region

#Region "Final Spins"
    ''' <summary>
    ''' Mirrors StartSpins for the host's latest FINAL line. It does not call GetPayouts, so the
    ''' payout boxes keep whatever StartSpins last read.
    ''' </summary>
    Private Function FinalSpins()
        Dim instrreply As Integer
        Dim instrreply2 As Integer
        instrreply2 = 1
        instrreply = 1

        Do While instrreply > 0
            instrreply = InStr(instrreply2, RTB_Temp.Text, Chr(10) & "ESP from " & TB_HostName.Text & ": FINAL:") 'finds the host's last FINAL line
            If instrreply > 0 Then
                instrreply2 = instrreply + 1
            End If
        Loop
        ' Here a ": FIRST:" from any speaker after the FINAL line prompts a switch. Yes runs
        ' StartSpins, which makes its own check and asks again before any further switch.
        If InStr(instrreply2, RTB_Temp.Text, ": FIRST:") > 0 Then
            Dim Answer As MsgBoxResult
            Answer = MsgBox("There are Newer Start spins, Do you want to Spin the Start instead ?", MsgBoxStyle.YesNo)
            If Answer = MsgBoxResult.Yes Then
                StartSpins()
                Exit Function
            End If
        End If
        If instrreply2 > 1 Then
            instrreply = InStr(instrreply2, RTB_Temp.Text, ": FINAL:")
            instrreply = instrreply + 8
            instrreply2 = InStr(instrreply, RTB_Temp.Text, ":")
            If instrreply2 - instrreply = 25 Then
                NormalSpins(Mid(RTB_Temp.Text, instrreply, instrreply2 - instrreply))
                ' Credits are read the same way as in StartSpins. FinalButtons then highlights
                ' Start Spin and disables Send Holds, and FirstSpin is cleared.
                instrreply = instrreply2 + 3
                instrreply2 = InStr(instrreply, RTB_Temp.Text & vbCrLf, Chr(10))
                instrreply2 = instrreply2 - 1
                TB_Points.Text = Mid(RTB_Temp.Text, instrreply, instrreply2 - instrreply)
                FinalButtons()
                FirstSpin = False
            Else
                MsgBox("Error, No Final Spins Found")
            End If
        Else
            MsgBox("Error, No Final Spins Found")
        End If
    End Function

#End Region

#Region "Button - Final Spin"
    Private Sub Button_FinalSpin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_FinalSpin.Click
        Button_FinalSpin.Enabled = False
        ' Same capture-then-parse order as Start Spin, feeding FinalSpins instead.
        RTB_Temp.Clear()
        'clear last spins
        Dim DapiLabels As String = New String(Chr(0), 32678)
        RTB_Temp.Text = DapiGetText(DapiLabels, Len(DapiLabels), 5000)
        FinalSpins()
        Button_FinalSpin.Enabled = True
    End Sub
#End Region

#Region "Button Flash Private Functions"
    'Should  give us a bit more UI support
    Private Function StartButtons()
        ' These helpers mark the next step in blue: Send Holds after a first spin, Final Spin
        ' after holds, and Start Spin after a final spin. Each call resets the other two buttons
        ' to the default colours and moves focus to GB_PayOuts.
        Button_StartSpin.BackColor = System.Windows.Forms.Control.DefaultBackColor
        Button_StartSpin.ForeColor = System.Windows.Forms.Control.DefaultForeColor
        Button_SendHolds.BackColor = System.Drawing.Color.Blue
        Button_SendHolds.ForeColor = System.Drawing.Color.Snow
        Button_SendHolds.Text = "Send Holds"
        Button_FinalSpin.BackColor = System.Windows.Forms.Control.DefaultBackColor
        Button_FinalSpin.ForeColor = System.Windows.Forms.Control.DefaultForeColor

        Button_SendHolds.Enabled = True
        GB_PayOuts.Focus()
    End Function

    Private Function HoldsButtons()
        Button_StartSpin.BackColor = System.Windows.Forms.Control.DefaultBackColor
        Button_StartSpin.ForeColor = System.Windows.Forms.Control.DefaultForeColor
        Button_SendHolds.BackColor = System.Windows.Forms.Control.DefaultBackColor
        Button_SendHolds.ForeColor = System.Windows.Forms.Control.DefaultForeColor
        ' HoldsButtons changes only colours and text; it leaves every button's Enabled state as it
        ' was.
        Button_SendHolds.Text = "Holds Sent"
        Button_FinalSpin.BackColor = System.Drawing.Color.Blue
        Button_FinalSpin.ForeColor = System.Drawing.Color.Snow

        GB_PayOuts.Focus()
    End Function

    Private Function FinalButtons()
        Button_StartSpin.BackColor = System.Drawing.Color.Blue
        Button_StartSpin.ForeColor = System.Drawing.Color.Snow
        Button_SendHolds.BackColor = System.Windows.Forms.Control.DefaultBackColor
        Button_SendHolds.ForeColor = System.Windows.Forms.Control.DefaultForeColor
        Button_SendHolds.Text = "Send Holds"
        Button_FinalSpin.BackColor = System.Windows.Forms.Control.DefaultBackColor
        Button_FinalSpin.ForeColor = System.Windows.Forms.Control.DefaultForeColor

        ' Send Holds stays disabled from here until the next StartButtons call enables it again.
        Button_SendHolds.Enabled = False
        GB_PayOuts.Focus()
    End Function
#End Region


End Class
