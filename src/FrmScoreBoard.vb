''' <summary>
''' Operator console for a match: it edits two team scores, team fault and timeout counts, the
''' period, and twelve player names and counts per side. Each change is copied to FrmBasketMatrix
''' when BasketMatrix_on is set, refreshed through Main.UpdateDisplay, and saved with SaveSetting so
''' Load can restore it next time. Load builds the per-player labels and text boxes at runtime and
''' sets each control's TabIndex to its list index, which the shared handlers use to find the row.
''' ScoreBoardOn is set at the start of Load and cleared on Disposed, so most TextChanged handlers
''' act only while the form is alive. Clock buttons and hotkeys delegate to Main and its Stopwatch1
''' and Stopwatch2, together with the shared countdown and attack_countdown values.
''' </summary>
Public Class FrmScoreBoard

    '***Players declarations***
    Private HomePlayer_lbl As New List(Of Label)
    ''' <summary>
    ''' The label lists and the Flts text-box lists each receive twelve controls in Load, at
    ''' positions 0 to 11, and a control's TabIndex equals its position, so sender.TabIndex in a
    ''' handler indexes straight back into these lists and into the matching FrmBasketMatrix arrays.
    ''' </summary>
    Private GuestPlayer_lbl As New List(Of Label)
    Public HomePlayer_Flts As New List(Of TextBox)
    Public GuestPlayer_Flts As New List(Of TextBox)
    Public HomePlayer_Pts As New List(Of TextBox)
    Public GuestPlayer_Pts As New List(Of TextBox)

    ''' <summary>
    ''' This handler is also bound to TextBox1, but it always reads Timer_TextBox_A, so an edit in
    ''' either box copies the main clock text to the matrix before the display is refreshed.
    ''' </summary>
    Private Sub Timer_TextBox_A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_TextBox_A.TextChanged, TextBox1.TextChanged
        If BasketMatrix_on Then
            FrmBasketMatrix.Time_lbl.Text = Timer_TextBox_A.Text
        End If
        Main.UpdateDisplay()

    End Sub
    ''' <summary>
    ''' The same attack-timer text is sent twice, once with argument 2 and once with argument 3.
    ''' </summary>
    Private Sub Attack_timerText_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Attack_timerText.TextChanged
        Main.UpdateAttackDisplay(Attack_timerText.Text, 2)
        Main.UpdateAttackDisplay(Attack_timerText.Text, 3)
    End Sub

    ''' <summary>
    ''' Disposing raises Disposed, where ScoreBoardOn is cleared.
    ''' </summary>
    Private Sub ButtExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtExit.Click
        Me.Dispose()
    End Sub

    Private Sub FrmScoreBoard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Location = New Point(0, 0)
        Me.Focus()
        ' The flag is raised before the saved values below are written into the text boxes, so
        ' that restore passes through the TextChanged handlers and pushes each value to the matrix
        ' and the display as it loads.
        ScoreBoardOn = True

        Dim x As Short
        Dim y As Short
        Dim Matrix_Font As Font
        Dim FontSize As Short
        Dim BoxHeight As Short

        ' These values drive the runtime layout. Labels come out 90 by 23 (60*1.5, 60/3+3) and
        ' rows start at y = 20*10 = 200. The label row pitch is 23+4 = 27, so the label at index 2
        ' sits at y = 200 + 2*27 = 254.
        x = 20
        y = 4
        FontSize = 10
        BoxHeight = 60

        ' GetSetting returns a string, which the If converts to Boolean. With the default "False"
        ' the shot-clock group stays hidden.
        If GetSetting("BelviLia", "StartUp", "CheckShootClock", CStr(False)) Then
            GroupBoxShootClock.Visible = True
        Else
            GroupBoxShootClock.Visible = False
        End If
        TeamFoulEnable.Checked = CBool(GetSetting("BelviLia", "StartUp", "TeamFoulEnable", CStr(True)))


        ' CheckGame is checked unless Main has RadioTimer5 selected. If this changes the box's
        ' state, CheckGame_CheckedChanged runs and in turn selects RadioTimer1 or RadioTimer5 on
        ' Main.
        If Main.RadioTimer5.Checked Then
            CheckGame.Checked = False
        Else
            CheckGame.Checked = True
        End If
        ' Stored times are date strings, and only their seconds are shown. The defaults give
        ' captions "Set 24" and "Set 14".
        Dim timerTime As DateTime = GetSetting("BelviLia", "StartUp", "SetTimePicker2", "1/1/1971 00:00:24 AM")
        ButAttackSet1.Text = "Set " & Format(timerTime, "ss")
        timerTime = GetSetting("BelviLia", "StartUp", "SetTimePicker3", "1/1/1971 00:00:14 AM")
        ButAttackSet2.Text = "Set " & Format(timerTime, "ss")
        ' Each assignment fires its TextChanged handler. ScoreBoardOn is already true, so each
        ' value is mirrored, displayed and saved back as it loads.
        TextScore1.Text = GetSetting("BelviLia", "StartUp", "TextScore1", "00")
        TextScore2.Text = GetSetting("BelviLia", "StartUp", "TextScore2", "00")
        TextTF1.Text = GetSetting("BelviLia", "StartUp", "TextTF1", "0")
        TextTF2.Text = GetSetting("BelviLia", "StartUp", "TextTF2", "0")
        TextTOL1.Text = GetSetting("BelviLia", "StartUp", "TextTOL1", "0")
        TextTOL2.Text = GetSetting("BelviLia", "StartUp", "TextTOL2", "0")
        TextPeriod.Text = GetSetting("BelviLia", "StartUp", "TextPeriod", "0")

        ' KeyPreview lets FrmScoreBoard_KeyDown see hotkeys even while a text box has focus.
        Me.KeyPreview = True

        '***Players declarations***
        Dim initList As List(Of String)
        Dim i As Integer
        Dim tempLabel As Label
        Dim tempTextBox As TextBox
        Dim tempInt As Short

        ' The strings in initList only set the loop count to twelve. The row index comes from the
        ' target list's Count, read before the new control is added.
        initList = New List(Of String)()
        For i = 1 To 12
            initList.Add("HomePlayer " & i)
        Next

        For Each player In initList
            tempLabel = New Label()
            Matrix_Font = tempLabel.Font
            ' The control name uses the 0-based row, while the settings key and default caption
            ' are 1-based. Row 0 reads "HomePlayer_lbl_1" with default "PLAYER 1", the same key
            ' the double-click handler saves to.
            tempLabel.Name = "HomePlayer_lbl" & HomePlayer_lbl.Count
            tempLabel.Text = GetSetting("BelviLia", "StartUp", "HomePlayer_lbl_" & HomePlayer_lbl.Count + 1, "PLAYER " & CStr(HomePlayer_lbl.Count + 1))
            Controls.Add(tempLabel)

            tempLabel.Size = New Size(BoxHeight * 1.5, (BoxHeight / 3 + 3))
            ' The label is placed at the left margin x, and its vertical position is the 200-pixel
            ' top offset plus the row times (label height + gap).
            tempLabel.Location = New Point(x, (x * 10) + HomePlayer_lbl.Count * (tempLabel.Size.Height + y))
            ' The double-click handler reads this TabIndex back to find the row.
            tempLabel.TabIndex = HomePlayer_lbl.Count
            tempLabel.BackColor = Color.WhiteSmoke
            ' The label keeps the default font family but is set to 10 points.
            tempLabel.Font = New Font(Matrix_Font.Name, FontSize, FontStyle.Regular)
            tempLabel.TextAlign = ContentAlignment.TopCenter
            ' Only this second alignment takes effect.
            tempLabel.TextAlign = ContentAlignment.MiddleCenter
            tempLabel.ForeColor = Color.DarkBlue
            AddHandler tempLabel.MouseDoubleClick, AddressOf HomePlayer_lbl_DoubleClick
            HomePlayer_lbl.Add(tempLabel)
        Next

        initList = New List(Of String)()
        For i = 1 To 12
            initList.Add("HomePlayerTxt " & i)
        Next
        For Each player In initList
            tempTextBox = New TextBox()
            Matrix_Font = tempTextBox.Font
            tempTextBox.Name = "HomePlayer_Txt" & HomePlayer_Flts.Count
            ' Fault keys are 0-based (row 0 reads "HomePlayer_Flts0"), matching the key that
            ' HomePlayer_Flts_TextChanged saves under.
            tempTextBox.Text = GetSetting("BelviLia", "StartUp", "HomePlayer_Flts" & HomePlayer_Flts.Count.ToString, "0")
            Controls.Add(tempTextBox)

            tempTextBox.Size = New Size((BoxHeight / 3), (BoxHeight / 4))
            ' The box sits just right of the labels, at 90 + 20 + 4 = 114 pixels from the left,
            ' and uses its own row pitch of the box height plus the 4-pixel gap.
            tempTextBox.Location = New Point(HomePlayer_lbl.Item(0).Size.Width + x + 4, (x * 10) + HomePlayer_Flts.Count * (tempTextBox.Size.Height + y))
            tempTextBox.TabIndex = HomePlayer_Flts.Count
            tempTextBox.TextAlign = HorizontalAlignment.Center
            ' CShort throws if the stored text is not a valid Short, and Load stops at that point.
            tempInt = CShort(tempTextBox.Text)
            If BasketMatrix_on Then
                ' HomePlayer_Flts.Count is still the current row here, because the box is added to
                ' the list only at the end of the iteration.
                FrmBasketMatrix.HomePlayerFaults_lbl(HomePlayer_Flts.Count).Text = tempTextBox.Text
                ' On the matrix a count above 4 (5 or more) is drawn red, and anything lower is
                ' drawn yellow.
                If tempInt > 4 Then
                    FrmBasketMatrix.HomePlayerFaults_lbl(HomePlayer_Flts.Count).ForeColor = Color.Red
                Else
                    FrmBasketMatrix.HomePlayerFaults_lbl(HomePlayer_Flts.Count).ForeColor = Color.Yellow
                End If
            End If

            ' The handler is attached only after Text has been set, so restoring a count does not
            ' trigger a save. The matrix was updated directly above for that reason.
            AddHandler tempTextBox.TextChanged, AddressOf HomePlayer_Flts_TextChanged
            HomePlayer_Flts.Add(tempTextBox)
        Next

        initList = New List(Of String)()
        For i = 1 To 12
            initList.Add("GuestPlayer " & i)
        Next
        For Each player In initList
            tempLabel = New Label()
            Matrix_Font = tempLabel.Font
            tempLabel.Name = "GuestPlayer_lbl" & GuestPlayer_lbl.Count
            tempLabel.Text = GetSetting("BelviLia", "StartUp", "GuestPlayer_lbl_" & GuestPlayer_lbl.Count + 1, "PLAYER " & CStr(GuestPlayer_lbl.Count + 1))
            Controls.Add(tempLabel)

            tempLabel.Size = New Size(BoxHeight * 1.5, (BoxHeight / 3 + 3))
            ' Guest labels are right-aligned against the form's width at load time. With a form
            ' 800 wide, x = 800 - 90 - 20 = 690.
            tempLabel.Location = New Point(Me.Size.Width - tempLabel.Size.Width - x, (x * 10) + GuestPlayer_lbl.Count * (tempLabel.Size.Height + y))
            tempLabel.TabIndex = GuestPlayer_lbl.Count
            tempLabel.BackColor = Color.WhiteSmoke
            tempLabel.Font = New Font(Matrix_Font.Name, FontSize, FontStyle.Regular)
            tempLabel.TextAlign = ContentAlignment.TopCenter
            tempLabel.TextAlign = ContentAlignment.MiddleCenter
            tempLabel.ForeColor = Color.DarkBlue
            AddHandler tempLabel.MouseDoubleClick, AddressOf GuestPlayer_lbl_DoubleClick
            GuestPlayer_lbl.Add(tempLabel)
        Next

        initList = New List(Of String)()
        For i = 1 To 12
            initList.Add("GuestPlayerTxt " & i)
        Next
        For Each player In initList
            tempTextBox = New TextBox()
            Matrix_Font = tempTextBox.Font
            tempTextBox.Name = "GuestPlayer_Txt" & GuestPlayer_Flts.Count
            tempTextBox.Text = GetSetting("BelviLia", "StartUp", "GuestPlayer_Flts" & GuestPlayer_Flts.Count.ToString, "0")
            Controls.Add(tempTextBox)

            tempTextBox.Size = New Size((BoxHeight / 3), (BoxHeight / 4))
            ' Guest boxes sit just left of the guest labels. With a form 800 wide, and the
            ' requested box width of 20, x = 800 - 90 - 20 - 20 - 4 = 666.
            tempTextBox.Location = New Point(Me.Size.Width - GuestPlayer_lbl.Item(0).Size.Width - tempTextBox.Size.Width - x - 4, (x * 10) + GuestPlayer_Flts.Count * (tempTextBox.Size.Height + y))
            tempTextBox.TabIndex = GuestPlayer_Flts.Count
            tempTextBox.TextAlign = HorizontalAlignment.Center
            tempInt = CShort(tempTextBox.Text)
            If BasketMatrix_on Then
                FrmBasketMatrix.GuestPlayerFaults_lbl(GuestPlayer_Flts.Count).Text = tempTextBox.Text
                If tempInt > 4 Then
                    FrmBasketMatrix.GuestPlayerFaults_lbl(GuestPlayer_Flts.Count).ForeColor = Color.Red
                Else
                    FrmBasketMatrix.GuestPlayerFaults_lbl(GuestPlayer_Flts.Count).ForeColor = Color.Yellow
                End If
            End If

            AddHandler tempTextBox.TextChanged, AddressOf GuestPlayer_Flts_TextChanged
            GuestPlayer_Flts.Add(tempTextBox)
        Next

    End Sub
    ''' <summary>
    ''' The sender is read late-bound for its TabIndex, which is its row. An empty reply (including
    ''' Cancel in InputBox) leaves the name unchanged. Otherwise the new name goes to the matrix
    ''' when it is open and is saved under the same 1-based key that Load reads.
    ''' </summary>
    Sub HomePlayer_lbl_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim IndexD As Integer = sender.TabIndex
        Dim NewString As String = InputBox("InsertKeyMode new value", Name, HomePlayer_lbl(IndexD).Text)
        If NewString = "" Then Exit Sub
        HomePlayer_lbl(IndexD).Text = NewString
        If BasketMatrix_on Then
            FrmBasketMatrix.HomePlayer_lbl(IndexD).Text = HomePlayer_lbl(IndexD).Text
        End If
        SaveSetting("BelviLia", "StartUp", "HomePlayer_lbl_" & IndexD + 1, HomePlayer_lbl(IndexD).Text)
    End Sub
    Sub GuestPlayer_lbl_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim IndexD As Integer = sender.TabIndex
        Dim NewString As String = InputBox("Change player name", Name, GuestPlayer_lbl(IndexD).Text)
        If NewString = "" Then Exit Sub
        GuestPlayer_lbl(IndexD).Text = NewString
        If BasketMatrix_on Then
            FrmBasketMatrix.GuestPlayer_lbl(IndexD).Text = GuestPlayer_lbl(IndexD).Text
        End If
        SaveSetting("BelviLia", "StartUp", "GuestPlayer_lbl_" & IndexD + 1, GuestPlayer_lbl(IndexD).Text)
    End Sub
    ''' <summary>
    ''' Shared by all twelve home fault boxes, the handler takes the row from sender.TabIndex. It
    ''' fires both on typing and when But_Reset_Click writes "0".
    ''' </summary>
    Sub HomePlayer_Flts_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim nValue As Short
        Dim IndexT As Integer
        ' A cleared box is left alone until a new value is typed. Otherwise the text must parse as a
        ' Short; a non-numeric entry throws here, before the matrix is updated or anything is saved.
        If sender.text = "" Then Exit Sub
        nValue = CShort(sender.text)
        IndexT = sender.TabIndex
        If BasketMatrix_on Then
            FrmBasketMatrix.HomePlayerFaults_lbl(IndexT).Text = sender.text
            If nValue > 4 Then
                FrmBasketMatrix.HomePlayerFaults_lbl(IndexT).ForeColor = Color.Red
            Else
                FrmBasketMatrix.HomePlayerFaults_lbl(IndexT).ForeColor = Color.Yellow
            End If
        End If

        ' The value is saved as CStr of the parsed Short, so typing "03" is stored as "3". The
        ' 0-based key matches the one read in Load.
        SaveSetting("BelviLia", "StartUp", "HomePlayer_Flts" & IndexT.ToString, CStr(nValue))

    End Sub
    ''' <summary>
    ''' This is the guest counterpart of HomePlayer_Flts_TextChanged, with the same empty-text skip,
    ''' the same parse failure on non-numeric text, the same red threshold above 4 and the same
    ''' 0-based save key.
    ''' </summary>
    Sub GuestPlayer_Flts_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim nValue As Short
        Dim IndexT As Integer
        If sender.text = "" Then Exit Sub
        nValue = CShort(sender.text)
        IndexT = sender.TabIndex

        If BasketMatrix_on Then
            FrmBasketMatrix.GuestPlayerFaults_lbl(IndexT).Text = sender.text
            If nValue > 4 Then
                FrmBasketMatrix.GuestPlayerFaults_lbl(IndexT).ForeColor = Color.Red
            Else
                FrmBasketMatrix.GuestPlayerFaults_lbl(IndexT).ForeColor = Color.Yellow
            End If
        End If

        SaveSetting("BelviLia", "StartUp", "GuestPlayer_Flts" & IndexT.ToString, CStr(nValue))

    End Sub


    ''' <summary>
    ''' Clearing the flag stops the guarded handlers from mirroring or saving once the form is gone.
    ''' </summary>
    Private Sub FrmScoreBoard_Disposed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Disposed
        ScoreBoardOn = False

    End Sub

    ''' <summary>
    ''' Main's start handler runs first. The form then also starts Stopwatch2 and shows the green
    ''' indicator.
    ''' </summary>
    Private Sub ButtonStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStart.Click
        Main.ButtonStart_Click(sender, e)
        Main.Stopwatch2.Start()
        PicRunning.Image = My.Resources.Aqua_Ball_Green_icon
    End Sub

    ''' <summary>
    ''' Main's stop handler runs first. The form then also stops Stopwatch2 and shows the red
    ''' indicator.
    ''' </summary>
    Private Sub ButtonStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStop.Click
        Main.ButtonStop_Click(sender, e)
        Main.Stopwatch2.Stop()
        PicRunning.Image = My.Resources.Aqua_Ball_Red_icon
    End Sub

    ''' <summary>
    ''' The shared OffsetSetIndex is set to 1 before FrmSetTimer is shown and focused.
    ''' </summary>
    Private Sub ButSet1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButSet1.Click
        OffsetSetIndex = 1
        FrmSetTimer.Show()
        FrmSetTimer.Focus()
    End Sub

    ''' <summary>
    ''' The raw text is saved, so typed text is stored exactly as entered. The plus and minus
    ''' buttons always store two digits.
    ''' </summary>
    Private Sub TextScore1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextScore1.TextChanged
        If ScoreBoardOn Then
            If BasketMatrix_on Then
                FrmBasketMatrix.ScoreHome_lbl.Text = TextScore1.Text
            End If
            Main.UpdateDisplay()

            SaveSetting("BelviLia", "StartUp", "TextScore1", TextScore1.Text)
        End If
    End Sub

    ''' <summary>
    ''' This handler is also bound to TextBox3, but it always reads TextScore2.
    ''' </summary>
    Private Sub TextScore2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextScore2.TextChanged, TextBox3.TextChanged
        If ScoreBoardOn Then
            If BasketMatrix_on Then
                FrmBasketMatrix.ScoreGuest_lbl.Text = TextScore2.Text
            End If
            Main.UpdateDisplay()

            SaveSetting("BelviLia", "StartUp", "TextScore2", TextScore2.Text)
        End If
    End Sub

    ''' <summary>
    ''' Clicking either clock box behaves like the set-timer button.
    ''' </summary>
    Private Sub Timer_TextBox_A_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Timer_TextBox_A.MouseClick, TextBox1.MouseClick

        ButSet1_Click(sender, e)

    End Sub

    ''' <summary>
    ''' Scores stay between 00 and 99. Going past 99 resets to 0 rather than carrying over, so 98 +
    ''' 3 = 101 shows "00". CInt throws if the box holds non-numeric text.
    ''' </summary>
    Private Sub ButScore1Plus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButScore1Plus.Click
        Dim nValue As Integer

        nValue = CInt(TextScore1.Text)
        nValue = nValue + 1
        If nValue >= 100 Then nValue = 0
        TextScore1.Text = Format(nValue, "00")
    End Sub

    Private Sub ButScore1Minus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButScore1Minus.Click
        Dim nValue As Integer

        nValue = CInt(TextScore1.Text)
        nValue = nValue - 1
        ' Going below zero wraps to 99, so 00 - 1 shows "99".
        If nValue < 0 Then nValue = 99
        TextScore1.Text = Format(nValue, "00")
    End Sub

    Private Sub ButScore2Plus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButScore2Plus.Click
        Dim nValue As Integer

        nValue = CInt(TextScore2.Text)
        nValue = nValue + 1
        If nValue >= 100 Then nValue = 0
        TextScore2.Text = Format(nValue, "00")
    End Sub

    Private Sub ButScore2Minus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButScore2Minus.Click
        Dim nValue As Integer

        nValue = CInt(TextScore2.Text)
        nValue = nValue - 1
        If nValue < 0 Then nValue = 99
        TextScore2.Text = Format(nValue, "00")
    End Sub

    Private Sub ButScore1Plus2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButScore1Plus2.Click
        Dim nValue As Integer

        nValue = CInt(TextScore1.Text)
        nValue = nValue + 2
        If nValue >= 100 Then nValue = 0
        TextScore1.Text = Format(nValue, "00")
    End Sub

    Private Sub ButScore1Plus3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButScore1Plus3.Click
        Dim nValue As Integer

        nValue = CInt(TextScore1.Text)
        nValue = nValue + 3
        If nValue >= 100 Then nValue = 0
        TextScore1.Text = Format(nValue, "00")
    End Sub

    Private Sub ButScore2Plus2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButScore2Plus2.Click
        Dim nValue As Integer

        nValue = CInt(TextScore2.Text)
        nValue = nValue + 2
        If nValue >= 100 Then nValue = 0
        TextScore2.Text = Format(nValue, "00")
    End Sub

    Private Sub ButScore2Plus3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButScore2Plus3.Click
        Dim nValue As Integer

        nValue = CInt(TextScore2.Text)
        nValue = nValue + 3
        If nValue >= 100 Then nValue = 0
        TextScore2.Text = Format(nValue, "00")
    End Sub

    ''' <summary>
    ''' The period is a single digit from 0 to 9. Incrementing 9 gives 0, and decrementing 0 gives
    ''' 9.
    ''' </summary>
    Private Sub ButPeriodPlus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButPeriodPlus.Click
        Dim nValue As Integer

        nValue = CInt(TextPeriod.Text)
        nValue = nValue + 1
        If nValue >= 10 Then nValue = 0
        TextPeriod.Text = CStr(nValue)
    End Sub

    Private Sub ButPeriodMinus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButPeriodMinus.Click
        Dim nValue As Integer

        nValue = CInt(TextPeriod.Text)
        nValue = nValue - 1
        If nValue < 0 Then nValue = 9
        TextPeriod.Text = CStr(nValue)
    End Sub

    ''' <summary>
    ''' After the count is bumped, the shared AddFault, AddPoints and AddTeam values are set for
    ''' team 1, and then FrmPlayers is shown. A count above 99 restarts at 0.
    ''' </summary>
    Private Sub ButtonTF1Plus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTF1Plus.Click
        Dim nValue As Integer

        nValue = CInt(TextTF1.Text)
        nValue = nValue + 1
        If nValue > 99 Then nValue = 0
        TextTF1.Text = CStr(nValue)
        AddFault = True
        AddPoints = 0
        AddTeam = 1
        FrmPlayers.Show()

    End Sub
    Private Sub ButtonTF1Minus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTF1Minus.Click
        Dim nValue As Integer

        nValue = CInt(TextTF1.Text)
        nValue = nValue - 1
        If nValue < 0 Then nValue = 9
        TextTF1.Text = CStr(nValue)
    End Sub

    ''' <summary>
    ''' This is the guest counterpart of the team-fault increment. It sets AddTeam to 2 before
    ''' showing FrmPlayers.
    ''' </summary>
    Private Sub ButtonTF2Plus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTF2Plus.Click
        Dim nValue As Integer

        nValue = CInt(TextTF2.Text)
        nValue = nValue + 1
        If nValue > 99 Then nValue = 0
        TextTF2.Text = CStr(nValue)
        AddFault = True
        AddPoints = 0
        AddTeam = 2
        FrmPlayers.Show()

    End Sub

    Private Sub ButtonTF2Minus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTF2Minus.Click
        Dim nValue As Integer

        nValue = CInt(TextTF2.Text)
        nValue = nValue - 1
        If nValue < 0 Then nValue = 9
        TextTF2.Text = CStr(nValue)
    End Sub

    ''' <summary>
    ''' Timeout increments only change the count. They do not open FrmPlayers.
    ''' </summary>
    Private Sub ButtonTOL1Plus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTOL1Plus.Click
        Dim nValue As Integer

        nValue = CInt(TextTOL1.Text)
        nValue = nValue + 1
        If nValue > 99 Then nValue = 0
        TextTOL1.Text = CStr(nValue)
    End Sub

    Private Sub ButtonTOL1Minus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTOL1Minus.Click
        Dim nValue As Integer

        nValue = CInt(TextTOL1.Text)
        nValue = nValue - 1
        If nValue < 0 Then nValue = 9
        TextTOL1.Text = CStr(nValue)
    End Sub

    Private Sub ButtonTOL2Plus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTOL2Plus.Click
        Dim nValue As Integer

        nValue = CInt(TextTOL2.Text)
        nValue = nValue + 1
        If nValue > 99 Then nValue = 0
        TextTOL2.Text = CStr(nValue)
    End Sub

    Private Sub ButtonTOL2Minus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTOL2Minus.Click
        Dim nValue As Integer

        nValue = CInt(TextTOL2.Text)
        nValue = nValue - 1
        If nValue < 0 Then nValue = 9
        TextTOL2.Text = CStr(nValue)
    End Sub

    ''' <summary>
    ''' The text is parsed only after the empty check, so clearing the box saves nothing. A
    ''' non-numeric entry throws at CInt before anything is mirrored. On the matrix the team foul
    ''' count turns red above 4 and SpringGreen otherwise.
    ''' </summary>
    Private Sub TextTF1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextTF1.TextChanged
        If ScoreBoardOn Then
            Dim nValue As Integer

            If TextTF1.Text = "" Then Exit Sub
            nValue = CInt(TextTF1.Text)
            If BasketMatrix_on Then
                FrmBasketMatrix.TFHome_lbl.Text = TextTF1.Text
                If nValue > 4 Then
                    FrmBasketMatrix.TFHome_lbl.ForeColor = Color.Red
                Else
                    FrmBasketMatrix.TFHome_lbl.ForeColor = Color.SpringGreen
                End If
            End If
            Main.UpdateDisplay()

            SaveSetting("BelviLia", "StartUp", "TextTF1", TextTF1.Text)
        End If
    End Sub

    Private Sub TextTF2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextTF2.TextChanged
        If ScoreBoardOn Then
            Dim nValue As Integer

            If TextTF2.Text = "" Then Exit Sub
            nValue = CInt(TextTF2.Text)
            If BasketMatrix_on Then
                FrmBasketMatrix.TFGuest_lbl.Text = TextTF2.Text
                If nValue > 4 Then
                    FrmBasketMatrix.TFGuest_lbl.ForeColor = Color.Red
                Else
                    FrmBasketMatrix.TFGuest_lbl.ForeColor = Color.SpringGreen
                End If
            End If
            Main.UpdateDisplay()

            SaveSetting("BelviLia", "StartUp", "TextTF2", TextTF2.Text)
        End If

    End Sub

    ''' <summary>
    ''' Timeout changes go to the matrix and the settings only. Main.UpdateDisplay is not called
    ''' here.
    ''' </summary>
    Private Sub TextTOL1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextTOL1.TextChanged
        If ScoreBoardOn Then

            If BasketMatrix_on Then
                FrmBasketMatrix.TOLHome_lbl.Text = TextTOL1.Text
            End If

            SaveSetting("BelviLia", "StartUp", "TextTOL1", TextTOL1.Text)
        End If

    End Sub

    Private Sub TextTOL2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextTOL2.TextChanged
        If ScoreBoardOn Then

            If BasketMatrix_on Then
                FrmBasketMatrix.TOLGuest_lbl.Text = TextTOL2.Text
            End If
            SaveSetting("BelviLia", "StartUp", "TextTOL2", TextTOL2.Text)
        End If
    End Sub



    ''' <summary>
    ''' The period text is mirrored, displayed and saved as typed, without parsing.
    ''' </summary>
    Private Sub TextPeriod_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextPeriod.TextChanged
        If ScoreBoardOn Then
            If BasketMatrix_on Then
                FrmBasketMatrix.Period_lbl.Text = TextPeriod.Text
            End If
            Main.UpdateDisplay()

            SaveSetting("BelviLia", "StartUp", "TextPeriod", TextPeriod.Text)
        End If
    End Sub

    ''' <summary>
    ''' The result of Buzzer sets the colour first. The frame sent afterwards then sets it again, so
    ''' the reply to that frame decides the final colour. CInt throws if the delay box is not
    ''' numeric.
    ''' </summary>
    Private Sub BuzzerBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuzzerBut.Click
        Dim BuzzerTime As Integer = CInt(TextBoxBuzzerDelay.Text)
        Dim LocalText As String

        If Buzzer(BuzzerTime) Then
            BuzzerBut.ForeColor = Color.Green
        Else
            BuzzerBut.ForeColor = Color.Red
        End If
        ' The frame wraps fixed control characters around the two-digit Address and the two-digit
        ' delay. An Address of 3 gives "03", and a delay of 5 gives "05".
        LocalText = Chr(1) & "U" & Chr(170) & Format(Address, "00") & Chr(204) & Format(BuzzerTime, "00") & Chr(4)
        ' Success means the reply contains the same two-digit address followed by "OK!", for
        ' example "03OK!".
        If SendToDisplay(LocalText, 9).Contains(Format(Address, "00") & "OK!") Then
            BuzzerBut.ForeColor = Color.Green
        Else
            BuzzerBut.ForeColor = Color.Red
        End If

    End Sub

    ''' <summary>
    ''' Main's reset runs first, and then both countdowns are reloaded from the settings.
    ''' </summary>
    Sub But_Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_Reset.Click
        Dim Player As TextBox

        Main.ButtonReset_Click(sender, e)

        ' Only the minutes field of the stored time is used. A stored 00:12:30 gives 12 minutes,
        ' and the default gives 20.
        countdown = TimeSpan.FromMinutes(CDbl(Format(CDate(GetSetting("BelviLia", "StartUp", "SetTimePicker1", "1/1/1971 00:20:00 AM")), "mm")))
        ' Only the seconds field is used, so the default gives 24 seconds.
        attack_countdown = TimeSpan.FromSeconds(CDbl(Format(CDate(GetSetting("BelviLia", "StartUp", "SetTimePicker2", "1/1/1971 00:00:24 AM")), "ss")))

        ' Each "0" written here fires the player-fault TextChanged handler, which mirrors and
        ' saves that row.
        For Each Player In HomePlayer_Flts
            Player.Text = "0"
        Next


        For Each Player In GuestPlayer_Flts
            Player.Text = "0"
        Next
        TextScore1.Text = "00"
        TextScore2.Text = "00"
        TextTF1.Text = "0"
        TextTF2.Text = "0"
        ' After a reset each team starts with a timeout count of 5, not 0.
        TextTOL1.Text = "5"
        TextTOL2.Text = "5"
        TextPeriod.Text = "0"
        Buzzer_ready = True
    End Sub

    ''' <summary>
    ''' This handler keeps Main's timer mode in step with the box. Checked selects RadioTimer1, and
    ''' unchecked selects RadioTimer5.
    ''' </summary>
    Private Sub CheckGame_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckGame.CheckedChanged
        If CheckGame.Checked Then
            Main.RadioTimer1.Checked = True
        Else
            Main.RadioTimer5.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' The attack clock restarts from the seconds of SetTimePicker3 (default 14). Stopwatch2
    ''' resumes only if the game clock Stopwatch1 is running, so a reset during a stoppage stays
    ''' stopped.
    ''' </summary>
    Private Sub ButAttackSet2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButAttackSet2.Click

        Main.Stopwatch2.Reset()
        attack_countdown = TimeSpan.FromSeconds(CDbl(Format(CDate(GetSetting("BelviLia", "StartUp", "SetTimePicker3", "1/1/1971 00:00:14 AM")), "ss")))
        If Main.Stopwatch1.IsRunning Then Main.Stopwatch2.Start()
    End Sub


    ''' <summary>
    ''' This is the same reset as ButAttackSet2_Click, but it uses the seconds of SetTimePicker2
    ''' (default 24).
    ''' </summary>
    Private Sub ButAttackSet1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButAttackSet1.Click

        Main.Stopwatch2.Reset()
        attack_countdown = TimeSpan.FromSeconds(CDbl(Format(CDate(GetSetting("BelviLia", "StartUp", "SetTimePicker2", "1/1/1971 00:00:24 AM")), "ss")))
        If Main.Stopwatch1.IsRunning Then Main.Stopwatch2.Start()
    End Sub

    ''' <summary>
    ''' The guard skips the save while the form is not live.
    ''' </summary>
    Private Sub TeamFoulEnable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TeamFoulEnable.CheckedChanged
        If ScoreBoardOn Then
            SaveSetting("BelviLia", "StartUp", "TeamFoulEnable", CStr(TeamFoulEnable.Checked))
        End If
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Process.Start("https://www.scoreboard-vendor.example")
    End Sub

    Private Sub TextBoxBuzzerDelay_TextChanged(sender As Object, e As EventArgs) Handles TextBoxBuzzerDelay.TextChanged
    End Sub

    ''' <summary>
    ''' Hotkeys call the same handlers as the buttons, passing Nothing for sender and args. The
    ''' score, fault, period and set-timer handlers ignore both, while the start and stop handlers
    ''' pass Nothing on to Main. Escape stops and F12 starts the clock, F1 to F4 change the home
    ''' score, F5 to F8 change team fouls, F9 and F10 change the period, and F11 opens the set-timer
    ''' form.
    ''' </summary>
    Private Sub FrmScoreBoard_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                ButtonStop_Click(Nothing, Nothing)
            Case Keys.F12
                ButtonStart_Click(Nothing, Nothing)
            Case Keys.F1 And e.Shift
                ButScore2Plus_Click(Nothing, Nothing)
            Case Keys.F2 And e.Shift
                ButScore2Plus2_Click(Nothing, Nothing)
            Case Keys.F3 And e.Shift
                ButScore2Plus3_Click(Nothing, Nothing)
            Case Keys.F4 And e.Shift
                ButScore2Minus_Click(Nothing, Nothing)
                Exit Select
            Case Keys.F1
                ButScore1Plus_Click(Nothing, Nothing)
            Case Keys.F2
                ButScore1Plus2_Click(Nothing, Nothing)
            Case Keys.F3
                ButScore1Plus3_Click(Nothing, Nothing)
            Case Keys.F4
                ButScore1Minus_Click(Nothing, Nothing)
            Case Keys.F11
                ButSet1_Click(Nothing, Nothing)
            Case Keys.F5
                ButtonTF1Plus_Click(Nothing, Nothing)
            Case Keys.F6
                ButtonTF2Plus_Click(Nothing, Nothing)
            Case Keys.F7
                ButtonTF1Minus_Click(Nothing, Nothing)
            Case Keys.F8
                ButtonTF2Minus_Click(Nothing, Nothing)
            Case Keys.F9
                ButPeriodPlus_Click(Nothing, Nothing)
            Case Keys.F10
                ButPeriodMinus_Click(Nothing, Nothing)

            Case Keys.D3 And e.Control
        End Select
    End Sub

End Class
