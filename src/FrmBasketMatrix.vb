''' <summary>
''' Builds a scoreboard window entirely in code when the form loads. Its size and position come from
''' stored settings. Every label is then created, sized, placed relative to the window's centre or
''' edges, clipped to rounded corners and added to the form. Almost every size, font and gap is
''' derived from one base height of 60 pixels, so changing that value rescales most of the board.
''' The labels are kept in public fields and lists so they stay reachable after loading. Nothing is
''' built unless the global Publish flag is set; otherwise a warning appears, and choosing Cancel
''' disposes the form.
''' </summary>
Public Class FrmBasketMatrix

    ''' <summary>
    ''' Single labels that have no size, text or position until Load fills them in the Publish
    ''' branch. Only then are they added to the form.
    ''' </summary>
    Public Time_lbl As New Label
    Public Home_lbl As New Label
    Public Guest_lbl As New Label

    Public ScoreHome_lbl As New Label
    Public ScoreGuest_lbl As New Label

    Public TFHome_lbl As New Label
    Public TFHome_Title As New Label

    Public TFGuest_lbl As New Label
    Public TFGuest_Title As New Label

    Public TOLHome_lbl As New Label
    Public TOLHome_Title As New Label

    Public TOLGuest_lbl As New Label
    Public TOLGuest_Title As New Label

    Public Period_lbl As New Label
    Public Period_Title As New Label

    ''' <summary>
    ''' Load gives each list exactly twelve labels, index 0 to 11, in top-to-bottom order. A fault
    ''' label sits beside the player label with the same index. The lists stay empty if Load takes
    ''' the non-Publish path.
    ''' </summary>
    Public HomePlayer_lbl As New List(Of Label)
    Public HomePlayerFaults_lbl As New List(Of Label)
    Public GuestPlayer_lbl As New List(Of Label)
    Public GuestPlayerFaults_lbl As New List(Of Label)

    ''' <summary>
    ''' Created and shown only when the CheckLogo setting tests true.
    ''' </summary>
    Public Logo_lbl As New Label

    ''' <summary>
    ''' Win32 call that returns a handle to a rounded-rectangle region. The last two arguments are
    ''' the width and height of the corner ellipse. Load uses it to clip labels to rounded corners.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("Gdi32.dll", EntryPoint:="CreateRoundRectRgn")>
    Private Shared Function CreateRoundRectRgn(ByVal iLeft As Integer, ByVal iTop As Integer, ByVal iRight As Integer, ByVal iBottom As Integer, ByVal iWidth As Integer, ByVal iHeight As Integer) As IntPtr
    End Function

    Private Sub FrmBasketMatrix_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Pixel gaps: InterSpaceLbl separates board elements and InterSpacePlayer separates rows
        ' of player labels.
        Dim InterSpaceLbl As Int16 = 10
        Dim InterSpacePlayer As Int16 = 4
        Dim ArialBold_Font As Font
        Dim lblText_size As Int16 = 11
        Dim lblScore_Size As Int16 = 16
        Dim lblScore_Maxsize As Int16 = 28
        ' Base unit for the layout. With 60, the name labels are 120 by 45, the score boxes are
        ' 120 by 60, the small boxes are 45 wide, and the fonts are 20 and 38 points.
        Dim Grey_Height As Int16 = 60

        ' GetSetting reads the per-user Visual Basic program settings store and returns strings.
        ' The defaults give a 704 by 320 window at 100,100.
        Dim pos_y = GetSetting("BelviLia", "StartUp", "TextBoxPosY", "100")
        Dim pos_x = GetSetting("BelviLia", "StartUp", "TextBoxPosX", "100")
        Dim size_x = GetSetting("BelviLia", "StartUp", "TextBoxSizeX", "704")
        Dim size_y = GetSetting("BelviLia", "StartUp", "TextBoxSizeY", "320")

        ' The setting strings convert implicitly to Integer here, so a non-numeric stored value
        ' makes this line throw. Size must be set before any label is placed, because every x
        ' position below is computed from Me.Size.Width.
        Me.Size = New Size(size_x, size_y)
        Me.Location = New Point(pos_x, pos_y)

        If Publish Then

            ' Because / is floating-point division, 3 * (60 / 4) gives 45.0, which converts to 45
            ' for the Size.
            Home_lbl.Size = New Size(Grey_Height * 2, 3 * (Grey_Height / 4))
            ' Home sits left of the centre line and Guest right, each 20 pixels away. With the
            ' default width, Home x is 352 - 140 = 212 and Guest x is 352 + 20 = 372, both at y
            ' 20.
            Home_lbl.Location = New Point(Me.Size.Width / 2 - (Home_lbl.Size.Width + InterSpaceLbl + InterSpaceLbl), InterSpaceLbl + InterSpaceLbl)
            Home_lbl.BackColor = Color.White
            ' Only the name of the label's current font is reused; the size and bold style are
            ' replaced. As a result, every label on the board shares that default family.
            ArialBold_Font = Home_lbl.Font
            ' 60 / 3 gives 20 points for the team names.
            lblScore_Size = (Grey_Height / 3)
            Home_lbl.Font = New Font(ArialBold_Font.Name, lblScore_Size, FontStyle.Bold)
            Home_lbl.TextAlign = ContentAlignment.TopCenter
            ' The later MiddleCenter assignment is the one that stays in effect.
            Home_lbl.TextAlign = ContentAlignment.MiddleCenter
            Home_lbl.ForeColor = Color.DarkBlue
            ' The region is built from the label's size at this moment, so the size has to be set
            ' first. A later resize would keep the old 10-pixel rounded clip.
            Home_lbl.Region = Region.FromHrgn(CreateRoundRectRgn(0, 0, Home_lbl.Width - 0, Home_lbl.Height - 0, 10, 10))
            Home_lbl.Text = "HOME"
            Me.Controls.Add(Home_lbl)

            Guest_lbl.Size = New Size(Grey_Height * 2, 3 * (Grey_Height / 4))
            Guest_lbl.Location = New Point(Me.Size.Width / 2 + InterSpaceLbl + InterSpaceLbl, InterSpaceLbl + InterSpaceLbl)
            Guest_lbl.BackColor = Color.White
            ArialBold_Font = Guest_lbl.Font
            Guest_lbl.Font = New Font(ArialBold_Font.Name, lblScore_Size, FontStyle.Bold)
            Guest_lbl.TextAlign = ContentAlignment.TopCenter
            Guest_lbl.TextAlign = ContentAlignment.MiddleCenter
            Guest_lbl.ForeColor = Color.DarkBlue
            Guest_lbl.Region = Region.FromHrgn(CreateRoundRectRgn(0, 0, Guest_lbl.Width - 0, Guest_lbl.Height - 0, 10, 10))
            Guest_lbl.Text = "GUEST"
            Me.Controls.Add(Guest_lbl)

            ' Score boxes sit under the name labels at y = 60 + 20 = 80. The 45-tall names end at
            ' 65, which leaves a 15-pixel gap.
            ScoreHome_lbl.Size = New Size(Grey_Height * 2, Grey_Height)
            ScoreHome_lbl.Location = New Point(Me.Size.Width / 2 - (ScoreHome_lbl.Size.Width + InterSpaceLbl + InterSpaceLbl), ScoreHome_lbl.Size.Height + InterSpaceLbl + InterSpaceLbl)
            ScoreHome_lbl.BackColor = Color.Black
            ArialBold_Font = ScoreHome_lbl.Font
            ' 60 / 2 + 8 gives 38 points. The same size is reused for every large digit display
            ' below: period, T.F., T.O. and the clock.
            lblScore_Maxsize = (Grey_Height / 2) + 8
            ScoreHome_lbl.Font = New Font(ArialBold_Font.Name, lblScore_Maxsize, FontStyle.Bold)
            ScoreHome_lbl.TextAlign = ContentAlignment.TopCenter
            ScoreHome_lbl.TextAlign = ContentAlignment.MiddleCenter
            ScoreHome_lbl.ForeColor = Color.Yellow
            ScoreHome_lbl.Region = Region.FromHrgn(CreateRoundRectRgn(0, 0, ScoreHome_lbl.Width - 0, ScoreHome_lbl.Height - 0, 10, 10))
            ScoreHome_lbl.Text = "00"
            Me.Controls.Add(ScoreHome_lbl)


            ScoreGuest_lbl.Size = New Size(Grey_Height * 2, Grey_Height)
            ScoreGuest_lbl.Location = New Point(Me.Size.Width / 2 + InterSpaceLbl + InterSpaceLbl, ScoreGuest_lbl.Size.Height + InterSpaceLbl + InterSpaceLbl)
            ScoreGuest_lbl.BackColor = Color.Black
            ArialBold_Font = ScoreGuest_lbl.Font
            ScoreGuest_lbl.Font = New Font(ArialBold_Font.Name, lblScore_Maxsize, FontStyle.Bold)
            ScoreGuest_lbl.TextAlign = ContentAlignment.TopCenter
            ScoreGuest_lbl.TextAlign = ContentAlignment.MiddleCenter
            ScoreGuest_lbl.ForeColor = Color.Yellow
            ScoreGuest_lbl.Region = Region.FromHrgn(CreateRoundRectRgn(0, 0, ScoreGuest_lbl.Width - 0, ScoreGuest_lbl.Height - 0, 10, 10))
            ScoreGuest_lbl.Text = "00"
            Me.Controls.Add(ScoreGuest_lbl)


            ' Each 15-tall title sits 20 pixels above its box. Title y is height - 120 - 40 and
            ' box y is height - 120 - 20, which gives 160 and 180 for a 320-high window.
            Period_Title.Size = New Size(3 * (Grey_Height / 4), (Grey_Height / 4))
            ' 352 - 22.5 = 329.5, which converts to 330 because Visual Basic rounds halves to the
            ' even integer. This centres the 45-wide period column.
            Period_Title.Location = New Point(Me.Size.Width / 2 - Period_Title.Size.Width / 2, Me.Size.Height - Grey_Height * 2 - InterSpaceLbl * 4)
            ' ArialBold_Font still holds the font read from ScoreGuest_lbl before that label's
            ' font was replaced. This title therefore uses the default family at 11 points.
            Period_Title.Font = New Font(ArialBold_Font.Name, lblText_size, FontStyle.Bold)
            Period_Title.ForeColor = Color.White
            Period_Title.Text = "PERI."
            Me.Controls.Add(Period_Title)

            Period_lbl.Size = New Size(3 * (Grey_Height / 4), Grey_Height)
            Period_lbl.Location = New Point(Me.Size.Width / 2 - Period_lbl.Size.Width / 2, Me.Size.Height - Grey_Height * 2 - InterSpaceLbl * 2)
            Period_lbl.BackColor = Color.Black
            ArialBold_Font = Period_lbl.Font
            Period_lbl.Font = New Font(ArialBold_Font.Name, lblScore_Maxsize, FontStyle.Bold)
            Period_lbl.TextAlign = ContentAlignment.TopCenter
            Period_lbl.TextAlign = ContentAlignment.MiddleCenter
            Period_lbl.ForeColor = Color.Yellow
            Period_lbl.Region = Region.FromHrgn(CreateRoundRectRgn(0, 0, Period_lbl.Width - 0, Period_lbl.Height - 0, 10, 10))
            Period_lbl.Text = "0"
            Me.Controls.Add(Period_lbl)


            TFHome_Title.Size = New Size(3 * (Grey_Height / 4), (Grey_Height / 4))
            ' Home T.F. column for the default width: 352 - 2 * (45 + 20) = 222, so the box spans
            ' x 222 to 267.
            TFHome_Title.Location = New Point(Me.Size.Width / 2 - (2 * (TFHome_Title.Size.Width + InterSpaceLbl + InterSpaceLbl)), Me.Size.Height - Grey_Height * 2 - InterSpaceLbl * 4)
            TFHome_Title.Font = New Font(ArialBold_Font.Name, lblText_size, FontStyle.Bold)
            TFHome_Title.ForeColor = Color.White
            TFHome_Title.Text = "T.F."
            Me.Controls.Add(TFHome_Title)

            TFHome_lbl.Size = New Size(3 * (Grey_Height / 4), Grey_Height)
            TFHome_lbl.Location = New Point(Me.Size.Width / 2 - (2 * (TFHome_lbl.Size.Width + InterSpaceLbl + InterSpaceLbl)), Me.Size.Height - Grey_Height * 2 - InterSpaceLbl * 2)
            TFHome_lbl.BackColor = Color.Black
            ArialBold_Font = TFHome_lbl.Font
            TFHome_lbl.Font = New Font(ArialBold_Font.Name, lblScore_Maxsize, FontStyle.Bold)
            TFHome_lbl.TextAlign = ContentAlignment.TopCenter
            TFHome_lbl.TextAlign = ContentAlignment.MiddleCenter
            TFHome_lbl.ForeColor = Color.Red
            TFHome_lbl.Region = Region.FromHrgn(CreateRoundRectRgn(0, 0, TFHome_lbl.Width - 0, TFHome_lbl.Height - 0, 10, 10))
            TFHome_lbl.Text = "0"
            Me.Controls.Add(TFHome_lbl)


            TFGuest_Title.Size = New Size(3 * (Grey_Height / 4), (Grey_Height / 4))
            ' Guest T.F. is placed by adding two box widths to the centre: 352 + 90 = 442. The
            ' column spans x 442 to 487.
            TFGuest_Title.Location = New Point(Me.Size.Width / 2 + TFGuest_Title.Size.Width + TFGuest_Title.Size.Width, Me.Size.Height - Grey_Height * 2 - InterSpaceLbl * 4)
            TFGuest_Title.Font = New Font(ArialBold_Font.Name, lblText_size, FontStyle.Bold)
            TFGuest_Title.ForeColor = Color.White
            TFGuest_Title.Text = "T.F."
            Me.Controls.Add(TFGuest_Title)

            TFGuest_lbl.Size = New Size(3 * (Grey_Height / 4), Grey_Height)
            ' Adds TFHome_lbl's width instead of its own; both are 45, so the result matches the
            ' title at 442.
            TFGuest_lbl.Location = New Point(Me.Size.Width / 2 + TFHome_lbl.Size.Width + TFGuest_Title.Size.Width, Me.Size.Height - Grey_Height * 2 - InterSpaceLbl * 2)
            TFGuest_lbl.BackColor = Color.Black
            ArialBold_Font = TFGuest_lbl.Font
            TFGuest_lbl.Font = New Font(ArialBold_Font.Name, lblScore_Maxsize, FontStyle.Bold)
            TFGuest_lbl.TextAlign = ContentAlignment.TopCenter
            TFGuest_lbl.TextAlign = ContentAlignment.MiddleCenter
            TFGuest_lbl.ForeColor = Color.Red
            TFGuest_lbl.Region = Region.FromHrgn(CreateRoundRectRgn(0, 0, TFGuest_lbl.Width - 0, TFGuest_lbl.Height - 0, 10, 10))
            TFGuest_lbl.Text = "0"
            Me.Controls.Add(TFGuest_lbl)

            TOLHome_Title.Size = New Size(3 * (Grey_Height / 4), (Grey_Height / 4))
            ' 352 - 1.7 * 45 = 275.5, which rounds to 276. The box ends at 321, left of the period
            ' box that starts at 330.
            TOLHome_Title.Location = New Point(Me.Size.Width / 2 - (1.7 * (TOLHome_Title.Size.Width)), Me.Size.Height - Grey_Height * 2 - InterSpaceLbl * 4)
            TOLHome_Title.Font = New Font(ArialBold_Font.Name, lblText_size, FontStyle.Bold)
            TOLHome_Title.ForeColor = Color.White
            TOLHome_Title.Text = "T.O."
            Me.Controls.Add(TOLHome_Title)

            TOLHome_lbl.Size = New Size(3 * (Grey_Height / 4), Grey_Height)
            TOLHome_lbl.Location = New Point(Me.Size.Width / 2 - (1.7 * (TOLHome_lbl.Size.Width)), Me.Size.Height - Grey_Height * 2 - InterSpaceLbl * 2)
            TOLHome_lbl.BackColor = Color.Black
            ArialBold_Font = TOLHome_lbl.Font
            TOLHome_lbl.Font = New Font(ArialBold_Font.Name, lblScore_Maxsize, FontStyle.Bold)
            TOLHome_lbl.TextAlign = ContentAlignment.TopCenter
            TOLHome_lbl.TextAlign = ContentAlignment.MiddleCenter
            TOLHome_lbl.ForeColor = Color.Red
            TOLHome_lbl.Region = Region.FromHrgn(CreateRoundRectRgn(0, 0, TOLHome_lbl.Width - 0, TOLHome_lbl.Height - 0, 10, 10))
            TOLHome_lbl.Text = "0"
            Me.Controls.Add(TOLHome_lbl)

            TOLGuest_Title.Size = New Size(3 * (Grey_Height / 4), (Grey_Height / 4))
            ' 352 + 0.7 * 45 = 383.5, which rounds to 384. This is right of the period box, which
            ' ends at 375.
            TOLGuest_Title.Location = New Point(Me.Size.Width / 2 + (0.7 * TOLGuest_Title.Size.Width), Me.Size.Height - Grey_Height * 2 - InterSpaceLbl * 4)
            TOLGuest_Title.Font = New Font(ArialBold_Font.Name, lblText_size, FontStyle.Bold)
            TOLGuest_Title.ForeColor = Color.White
            TOLGuest_Title.Text = "T.O."
            Me.Controls.Add(TOLGuest_Title)

            TOLGuest_lbl.Size = New Size(3 * (Grey_Height / 4), Grey_Height)
            TOLGuest_lbl.Location = New Point(Me.Size.Width / 2 + (0.7 * TOLGuest_lbl.Size.Width), Me.Size.Height - Grey_Height * 2 - InterSpaceLbl * 2)
            TOLGuest_lbl.BackColor = Color.Black
            ArialBold_Font = TOLGuest_lbl.Font
            TOLGuest_lbl.Font = New Font(ArialBold_Font.Name, lblScore_Maxsize, FontStyle.Bold)
            TOLGuest_lbl.TextAlign = ContentAlignment.TopCenter
            TOLGuest_lbl.TextAlign = ContentAlignment.MiddleCenter
            TOLGuest_lbl.ForeColor = Color.Red
            TOLGuest_lbl.Region = Region.FromHrgn(CreateRoundRectRgn(0, 0, TOLGuest_lbl.Width - 0, TOLGuest_lbl.Height - 0, 10, 10))
            TOLGuest_lbl.Text = "0"
            Me.Controls.Add(TOLGuest_lbl)


            ' The clock is three units wide (180) and centred at x 262. It sits 10 pixels above
            ' the bottom edge at y = 320 - 60 - 10 = 250, so it spans y 250 to 310, below the 180
            ' to 240 row of boxes.
            Time_lbl.Size = New Size(Grey_Height * 3, Grey_Height)
            Time_lbl.Location = New Point((Me.Size.Width / 2) - (Time_lbl.Size.Width / 2), (Me.Size.Height - Time_lbl.Size.Height - InterSpaceLbl))
            Time_lbl.BackColor = Color.Black
            ArialBold_Font = Time_lbl.Font
            Time_lbl.Font = New Font(ArialBold_Font.Name, lblScore_Maxsize, FontStyle.Bold)
            Time_lbl.TextAlign = ContentAlignment.TopCenter
            Time_lbl.TextAlign = ContentAlignment.MiddleCenter
            Time_lbl.ForeColor = Color.White
            Time_lbl.Region = Region.FromHrgn(CreateRoundRectRgn(0, 0, Time_lbl.Width - 0, Time_lbl.Height - 0, 10, 10))
            Time_lbl.Text = "00:00"
            Me.Controls.Add(Time_lbl)

            ' The default True is passed as the string "True", and the returned string is
            ' converted to Boolean for the test. A stored value that is not a Boolean string makes
            ' this throw.
            If GetSetting("BelviLia", "StartUp", "CheckLogo", True) Then
                Logo_lbl.Size = New Size(1.3 * Grey_Height, (Grey_Height / 4))
                ' x = 352 + 1.2 * 78 = 445.6, which converts to 446, just right of the clock's end
                ' at 442. y is 320 - 20 = 300.
                Logo_lbl.Location = New Point((Me.Size.Width / 2) + (1.2 * Logo_lbl.Size.Width), (Me.Size.Height - InterSpaceLbl * 2))
                Logo_lbl.Font = New Font(ArialBold_Font.Name, lblText_size, FontStyle.Bold)
                Logo_lbl.ForeColor = Color.Aqua
                Logo_lbl.Text = "SELTATRO*"
                Me.Controls.Add(Logo_lbl)
            End If

            'Create players
            Dim HomeList As New List(Of String)
            ' These string lists only fix the count at twelve. The loop bodies never read the
            ' string and instead use the target list's Count as the row index.
            For i = 1 To 12
                HomeList.Add("HomePlayer " & i)
            Next
            For Each text As String In HomeList
                Dim Player_lbl As New Label
                ' Count is read before the Add at the end of the loop, so names run
                ' HomePlayer_lbl0 to HomePlayer_lbl11. Because + binds tighter than &, Count + 1
                ' is computed first, giving texts PLAYER 1 to PLAYER 12.
                Player_lbl.Name = "HomePlayer_lbl" & HomePlayer_lbl.Count
                Player_lbl.Text = "PLAYER " & HomePlayer_lbl.Count + 1
                ' The label is added before sizing; its size, location and region are set
                ' afterwards on the live control.
                Me.Controls.Add(Player_lbl)
                ' 60 * 2.5 by 60 / 3, i.e. 150 by 20.
                Player_lbl.Size = New Size(Grey_Height * 2.5, Grey_Height / 3)
                If HomePlayer_lbl.Count <> 0 Then
                    ' Row y = 20 + index * 24. Index 0 gives 20, the same as the Else branch.
                    ' Index 11 gives 284, so the twelfth row ends at 304, inside the default 320
                    ' height.
                    Player_lbl.Location = New Point(InterSpaceLbl, InterSpaceLbl * 2 + HomePlayer_lbl.Count * (Player_lbl.Size.Height + InterSpacePlayer))
                Else
                    Player_lbl.Location = New Point(InterSpaceLbl, InterSpaceLbl * 2)
                End If

                ' TabIndex mirrors the row index.
                Player_lbl.TabIndex = HomePlayer_lbl.Count
                Player_lbl.BackColor = Color.WhiteSmoke
                Player_lbl.Font = New Font(ArialBold_Font.Name, lblText_size, FontStyle.Bold)
                Player_lbl.TextAlign = ContentAlignment.TopCenter
                Player_lbl.TextAlign = ContentAlignment.MiddleCenter
                Player_lbl.ForeColor = Color.DarkBlue
                ' A smaller 3-pixel corner ellipse suits the 20-pixel-tall rows.
                Player_lbl.Region = Region.FromHrgn(CreateRoundRectRgn(0, 0, Player_lbl.Width - 0, Player_lbl.Height - 0, 3, 3))
                HomePlayer_lbl.Add(Player_lbl)
            Next

            Dim HomeListFaults As New List(Of String)
            For i = 1 To 12
                HomeListFaults.Add("HomePlayerFaults " & i)
            Next
            For Each text As String In HomeListFaults
                Dim Player_lbl As New Label
                Player_lbl.Name = "HomePlayerFaults_lbl" & HomePlayerFaults_lbl.Count
                Player_lbl.Text = "0"
                Me.Controls.Add(Player_lbl)
                ' A 20 by 20 square per row, using the same 24-pixel row pitch as the name labels.
                Player_lbl.Size = New Size(Grey_Height / 3, Grey_Height / 3)
                If HomePlayerFaults_lbl.Count <> 0 Then
                    ' Reads HomePlayer_lbl(0).Width, so the home player loop must already have
                    ' run. x = 10 + 150 + 4 = 164, right beside the names.
                    Player_lbl.Location = New Point(InterSpaceLbl + HomePlayer_lbl(0).Width + InterSpacePlayer, InterSpaceLbl * 2 + HomePlayerFaults_lbl.Count * (Player_lbl.Size.Height + InterSpacePlayer))
                Else
                    Player_lbl.Location = New Point(InterSpaceLbl + HomePlayer_lbl(0).Width + InterSpacePlayer, InterSpaceLbl * 2)
                End If

                Player_lbl.TabIndex = HomePlayerFaults_lbl.Count
                Player_lbl.BackColor = Color.Black
                Player_lbl.Font = New Font(ArialBold_Font.Name, lblText_size, FontStyle.Bold)
                Player_lbl.TextAlign = ContentAlignment.TopCenter
                Player_lbl.TextAlign = ContentAlignment.MiddleCenter
                Player_lbl.ForeColor = Color.Yellow
                Player_lbl.Region = Region.FromHrgn(CreateRoundRectRgn(0, 0, Player_lbl.Width - 0, Player_lbl.Height - 0, 3, 3))
                HomePlayerFaults_lbl.Add(Player_lbl)
            Next

            Dim GuestList As New List(Of String)
            For i = 1 To 12
                GuestList.Add("GuestPlayer " & i)
            Next
            For Each text As String In GuestList
                Dim Player_lbl As New Label
                Player_lbl.Name = "GuestPlayer_lbl" & GuestPlayer_lbl.Count
                Player_lbl.Text = "PLAYER " & GuestPlayer_lbl.Count + 1
                Me.Controls.Add(Player_lbl)
                Player_lbl.Size = New Size(Grey_Height * 2.5, Grey_Height / 3)
                If GuestPlayer_lbl.Count <> 0 Then
                    ' Right-aligned against the window edge: 704 - 10 - 150 = 544 for the default
                    ' width.
                    Player_lbl.Location = New Point(Me.Size.Width - InterSpaceLbl - Player_lbl.Size.Width, InterSpaceLbl * 2 + GuestPlayer_lbl.Count * (Player_lbl.Size.Height + InterSpacePlayer))
                Else
                    Player_lbl.Location = New Point(Me.Size.Width - InterSpaceLbl - Player_lbl.Size.Width, InterSpaceLbl * 2)
                End If

                Player_lbl.TabIndex = GuestPlayer_lbl.Count
                Player_lbl.BackColor = Color.WhiteSmoke
                Player_lbl.Font = New Font(ArialBold_Font.Name, lblText_size, FontStyle.Bold)
                Player_lbl.TextAlign = ContentAlignment.TopCenter
                Player_lbl.TextAlign = ContentAlignment.MiddleCenter
                Player_lbl.ForeColor = Color.DarkBlue
                Player_lbl.Region = Region.FromHrgn(CreateRoundRectRgn(0, 0, Player_lbl.Width - 0, Player_lbl.Height - 0, 3, 3))
                GuestPlayer_lbl.Add(Player_lbl)
            Next

            Dim GuestListFaults As New List(Of String)
            For i = 1 To 12
                GuestListFaults.Add("GuestPlayerFaults " & i)
            Next
            For Each text As String In GuestListFaults
                Dim Player_lbl As New Label
                Player_lbl.Name = "GuestPlayerFaults_lbl" & GuestPlayerFaults_lbl.Count
                Player_lbl.Text = "0"
                Me.Controls.Add(Player_lbl)
                Player_lbl.Size = New Size(Grey_Height / 3, Grey_Height / 3)
                If GuestPlayerFaults_lbl.Count <> 0 Then
                    ' Fault squares sit left of the guest names at 704 - 10 - 20 - 150 - 4 = 520.
                    ' Like the home side, this needs GuestPlayer_lbl(0) to exist already.
                    Player_lbl.Location = New Point(Me.Size.Width - InterSpaceLbl - Player_lbl.Size.Width - GuestPlayer_lbl(0).Width - InterSpacePlayer, InterSpaceLbl * 2 + GuestPlayerFaults_lbl.Count * (Player_lbl.Size.Height + InterSpacePlayer))
                Else
                    Player_lbl.Location = New Point(Me.Size.Width - InterSpaceLbl - Player_lbl.Size.Width - GuestPlayer_lbl(0).Width - InterSpacePlayer, InterSpaceLbl * 2)
                End If

                Player_lbl.TabIndex = GuestPlayerFaults_lbl.Count
                Player_lbl.BackColor = Color.Black
                Player_lbl.Font = New Font(ArialBold_Font.Name, lblText_size, FontStyle.Bold)
                Player_lbl.TextAlign = ContentAlignment.TopCenter
                Player_lbl.TextAlign = ContentAlignment.MiddleCenter
                Player_lbl.ForeColor = Color.Yellow
                Player_lbl.Region = Region.FromHrgn(CreateRoundRectRgn(0, 0, Player_lbl.Width - 0, Player_lbl.Height - 0, 3, 3))
                GuestPlayerFaults_lbl.Add(Player_lbl)
            Next

            ' Set only after every label has been built; the non-Publish path leaves it unchanged.
            BasketMatrix_on = True
        Else
            ' The final True argument shows a Help button. Choosing OK leaves the form open with
            ' its size and position set but no labels. Choosing Cancel jumps to disposal.
            If MessageBox.Show("This Software is not activated.", "Critical Warning", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign, True) = DialogResult.Cancel Then
                GoTo dispose_form
            End If
        End If
        ' Stops the normal path from falling through into the dispose label.
        Exit Sub
dispose_form:
            ' Reached only through Cancel on the warning; it releases the form and its controls.
            Me.Dispose()
    End Sub

End Class
