Partial Public Class InGame
    Inherits Form

    ''' <summary>
    ''' Runs when the in-game screen opens and rebuilds all match state from TeamSelect and the raw
    ''' team data. It resets counters and flags, marks unavailable players, applies weather, colours
    ''' and stadium text, fills the stat grids, and sets the first quarter clock and coin-toss
    ''' controls. Several later steps read values set earlier, such as colours, the abbreviation in
    ''' entry 27 and the attendance figures, so the order of the blocks matters.
    ''' </summary>
    Private Sub Form3_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Both note fields start empty on every load. The label text and the userthoughts string
        ' are cleared together, so nothing written during an earlier game is shown or kept when
        ' this screen opens again for a new one.
        unotes.Text = ""
        userthoughts = ""
        ' This placeholder is replaced by BallOn further down, once the rest of the scoreboard is
        ' set.
        ballOnsb.Text = "50"
        ' From here to the sack block, a run of play-state flags is forced to False. None of them
        ' is read later in this method. Setting them here means each branch they steer elsewhere
        ' in the class starts the game switched off, even when the form has been loaded before.
        resetvQB = False
        resethQB = False
        nextbuttonredux = False
        cpu2ptredux = False
        puntfakerunaction = False
        puntfakepassaction = False
        FGredux = False
        prepuntactionredux = False
        twoptDredux = False
        dramaticpause = False
        CPUfake = False
        punt_fake = False
        Tossertwo = False
        runningintokicker = False
        roughingthekicker = False
        midAudible = False
        KickerIsHurt = False
        kickerhurt_rez = False
        punterishurt = False
        punterisPENhurt = False
        punterPENhurt_rez = False
        punterhurt_rez = False
        Tosser = False
        vblowoutqb = False
        hblowoutqb = False
        ' Per-player sack counts start at zero for both sides. Each pair holds a count and a
        ' yardage.
        vQB1sackn = 0
        vQB1sacky = 0
        vQB2sackn = 0
        vQB2sacky = 0
        vQB3sackn = 0
        vQB3sacky = 0
        vQB4sackn = 0
        vQB4sacky = 0
        vRB1sackn = 0
        vRB1sacky = 0
        vRB2sackn = 0
        vRB2sacky = 0
        vRB3sackn = 0
        vRB3sacky = 0
        vRB4sackn = 0
        vRB4sacky = 0
        vRB5sackn = 0
        vRB5sacky = 0
        vWR1sackn = 0
        vWR1sacky = 0
        vWR2sackn = 0
        vWR2sacky = 0
        vWR3sackn = 0
        vWR3sacky = 0
        vWR4sackn = 0
        vWR4sacky = 0
        vWR5sackn = 0
        vWR5sacky = 0
        vWR6sackn = 0
        vWR6sacky = 0
        vWR7sackn = 0
        vWR7sacky = 0
        vWR8sackn = 0
        vWR8sacky = 0
        ' The home sack block mirrors the visitor one slot for slot: four QBs, five RBs and eight
        ' WRs, each with a count ending in n and a yardage ending in y. A new roster slot needs a
        ' matching pair on both sides, in both sack blocks of this method.
        hQB1sackn = 0
        hQB1sacky = 0
        hQB2sackn = 0
        hQB2sacky = 0
        hQB3sackn = 0
        hQB3sacky = 0
        hQB4sackn = 0
        hQB4sacky = 0
        hRB1sackn = 0
        hRB1sacky = 0
        hRB2sackn = 0
        hRB2sacky = 0
        hRB3sackn = 0
        hRB3sacky = 0
        hRB4sackn = 0
        hRB4sacky = 0
        hRB5sackn = 0
        hRB5sacky = 0
        hWR1sackn = 0
        hWR1sacky = 0
        hWR2sackn = 0
        hWR2sacky = 0
        hWR3sackn = 0
        hWR3sacky = 0
        hWR4sackn = 0
        hWR4sacky = 0
        hWR5sackn = 0
        hWR5sacky = 0
        hWR6sackn = 0
        hWR6sacky = 0
        hWR7sackn = 0
        hWR7sacky = 0
        hWR8sackn = 0
        hWR8sacky = 0


        ' Team totals start at zero: possession, downs, turnovers, quarter scores, penalties, time
        ' of possession and punts.
        hotposs = 0
        votposs = 0
        otturn = 0
        vfirst = 0
        hfirst = 0
        vthirda = 0
        hthirda = 0
        vfourtha = 0
        hfourtha = 0
        vthirdc = 0
        hthirdc = 0
        vfourthc = 0
        hfourthc = 0
        ' Each side keeps four numbered quarter scores plus the OQS and TQS pair, and all twelve
        ' start at zero. That happens before the plain score variables are zeroed and shown in the
        ' score boxes further down.
        v1QS = 0
        v2QS = 0
        v3QS = 0
        v4QS = 0
        vOQS = 0
        vTQS = 0
        h1QS = 0
        h2QS = 0
        h3QS = 0
        h4QS = 0
        hOQS = 0
        hTQS = 0
        vturn = 0
        hturn = 0
        vpens = 0
        vpenyds = 0
        hpens = 0
        hpenyds = 0
        ' Both possession-time totals start at zero, together with the whole and fractional parts
        ' reset just below. Both sides are always reset as a pair, so neither side's time carries
        ' over from a previous game.
        vtime = 0
        htime = 0
        ' These fractional parts are strings, so they reset to "", unlike their numeric whole
        ' parts.
        vvfractionalpart = ""
        hhfractionalpart = ""
        vwholepart = 0
        hwholepart = 0
        ' The punt totals for each side start at zero: count, yards, longest, and both average
        ' fields. vpuntavg and vpuntavg1 are separate variables, and each has to be reset on its
        ' own.
        vpuntn = 0
        hpuntn = 0
        vpuntyds = 0
        hpuntyds = 0
        vlong = 0
        hlong = 0
        vpuntavg = 0
        hpuntavg = 0
        vpuntavg1 = 0
        hpuntavg1 = 0
        ' StringToPrint is emptied, the numeric stopclockonob goes back to 0 and the audible flag
        ' is cleared. No text or pending state from before can reach the first play.
        StringToPrint = ""
        stopclockonob = 0
        EvaluateAudible = False
        ' The four two-point click flags, one for run and one for pass per side, start cleared. So
        ' do the fake-run tiers and the fake-punt outcome flags after them.
        vtwopointRunClick = False
        vtwopointPassClick = False
        htwopointRunClick = False
        htwopointPassClick = False
        fakeRunTier2 = False
        fakeRunTier3 = False
        fakePuntRunFailWrap = False
        fakePuntPassSuccessAction = False
        fakePuntPassSuccess2 = False
        fakePuntPassSuccess3 = False
        fakePuntPassSuccess4 = False
        fakePuntPassBadINC = False
        fakePuntPassBadCOM = False
        fakePuntPassShort = False
        fakePuntPassBadINT = False
        isFakePuntPass = False
        preFG1point1 = False


        ' The score text starts at "0-0", matching the zero scores set further down.
        currentScore = "0-0"
        ' Both punt attempt flags start False, so neither kind of punt attempt counts as under way
        ' when the game opens.
        puntPassAttempt = False
        puntRunAttempt = False

        ' safemode and the two per-side hasfaked flags start False for every game, whatever an
        ' earlier match on this form left in them.
        safemode = False
        vhasfaked = False
        hhasfaked = False

        ' QB games-played markers are blanked here, and unlike the linemen and defenders they are
        ' not set to "1" by the injury checks below.
        vQB1gp = ""
        vQB2gp = ""
        vQB3gp = ""
        vQB4gp = ""
        hQB1gp = ""
        hQB2gp = ""
        hQB3gp = ""
        hQB4gp = ""
        ' Sound is on only when the TeamSelect text is exactly "ON". Any other text, including
        ' "on" or an empty box, turns it off.
        If TeamSelect.SoundBOX.Text = "ON" Then
            sound = True
            IGoptionSound.Text = "ON"
        Else
            sound = False
            IGoptionSound.Text = "OFF"
        End If

        ' Batted-ball and fumble state is cleared here. wasbatted is numeric, so it resets to 0
        ' rather than False.
        battedCatch = False
        fumbleTier1 = False
        fumbleTier2 = False
        fumbleTierEnd = False
        wasbatted = 0
        fourthdowncallout = False
        injuryTOpenalty = False

        ' fourthcalledout is a different variable from fourthdowncallout above, and each is reset
        ' separately.
        fourthcalledout = False
        ' A Windows Forms Timer throws ArgumentOutOfRangeException when Interval is below 1, so
        ' speeed must be at least 1 here.
        Timer3.Interval = speeed


        ' The clock starts stopped. The quarter time itself is chosen from QLength further down
        ' and written to Timesb there.
        clockRunning = False

        ' The QB timeout-declaration option flag starts False along with the clock state.
        displayQBdeclareTOoption = False


        ' The copied index must be -1 or valid in this list, otherwise the assignment throws. Both
        ' lists therefore need the same items in the same order.
        IGoptionSpeed.SelectedIndex = TeamSelect.PXPspeedBOX.SelectedIndex


        ' The start button text is set here and once more after the coin-toss setup. Gamesummary
        ' gets its opening line, and Summary gets a plain dashed divider.
        startgame.Text = "START GAME"
        Gamesummary.Text = "Game Begins"
        Summary.Text = "---------------------------------------------------------------------------"
        ' The play timer stays off until the game is started, so no play runs while the screen is
        ' still being built.
        Timer3.Enabled = False

        ' Autopilot is switched on when neither of the two units that face each other is under
        ' user control. These lines only ever set True and never clear it, so a True from before
        ' the load stays True.
        If vocontrol = False And hdcontrol = False Then
            hdvoautopilot = True
        End If
        If hocontrol = False And vdcontrol = False Then
            vdhoautopilot = True
        End If
        ' Only overtime selections 1 and 4 set OTends. Every other value, including 0, clears it.
        If overtimeselection = 1 Or overtimeselection = 4 Then
            OTends = True
        Else
            OTends = False
        End If

        ' The four guide strings are copied from TeamSelect's boxes. Only the two offense guides
        ' are written back into this form's offense boxes further down. The defense guides are
        ' stored but not displayed in this method.
        voffenseguide = TeamSelect.voffensebox.Text
        hoffenseguide = TeamSelect.hoffensebox.Text
        vdefenseguide = TeamSelect.vdefensebox.Text
        hdefenseguide = TeamSelect.hdefensebox.Text

        ' The accent colours come straight from TeamSelect's accent controls. They are independent
        ' of the coach-box colours that the grids and labels use later.
        vaccent.BackColor = TeamSelect.vAccent.BackColor
        haccent.BackColor = TeamSelect.haccent.BackColor


        ' The rolling arrays must hold at least five elements, and the injury arrays at least ten,
        ' or these loops throw IndexOutOfRangeException.
        For rolling = 0 To 4
            rolling5v(rolling) = "X"
            rolling5h(rolling) = "X"
        Next

        ' Each of the ten slots in the four injury arrays is emptied, while the rolling arrays
        ' above are filled with "X". Indexes 0 to 9 must exist in every one of these four arrays.
        For rolling = 0 To 9
            vHinjury(rolling) = ""
            vQinjury(rolling) = ""
            hHinjury(rolling) = ""
            hQinjury(rolling) = ""
        Next

        ' The QB picker flag starts False, and both rolling play counts start at zero, in line
        ' with the freshly "X"-filled rolling arrays.
        nextPlayQBpicker = False

        rolling5passcount = 0
        rolling5runcount = 0

        ' Each of the five kickers per side has short, mid and long attempt and made counters plus
        ' a long value. All seventy are zeroed here and again in the stats block further down.
        ' Either block on its own leaves them at zero.
        vK1shortatt = 0
        vK1midatt = 0
        vK1longatt = 0
        vK1shortmade = 0
        vK1midmade = 0
        vK1longmade = 0
        vK1long = 0
        vK2shortatt = 0
        vK2midatt = 0
        vK2longatt = 0
        vK2shortmade = 0
        vK2midmade = 0
        vK2longmade = 0
        vK2long = 0
        vK3shortatt = 0
        vK3midatt = 0
        vK3longatt = 0
        vK3shortmade = 0
        vK3midmade = 0
        vK3longmade = 0
        vK3long = 0
        vK4shortatt = 0
        vK4midatt = 0
        vK4longatt = 0
        vK4shortmade = 0
        vK4midmade = 0
        vK4longmade = 0
        vK4long = 0
        vK5shortatt = 0
        vK5midatt = 0
        vK5longatt = 0
        vK5shortmade = 0
        vK5midmade = 0
        vK5longmade = 0
        vK5long = 0
        hK1shortatt = 0
        hK1midatt = 0
        hK1longatt = 0
        hK1shortmade = 0
        hK1midmade = 0
        hK1longmade = 0
        hK1long = 0
        hK2shortatt = 0
        hK2midatt = 0
        hK2longatt = 0
        hK2shortmade = 0
        hK2midmade = 0
        hK2longmade = 0
        hK2long = 0
        hK3shortatt = 0
        hK3midatt = 0
        hK3longatt = 0
        hK3shortmade = 0
        hK3midmade = 0
        hK3longmade = 0
        hK3long = 0
        hK4shortatt = 0
        hK4midatt = 0
        hK4longatt = 0
        hK4shortmade = 0
        hK4midmade = 0
        hK4longmade = 0
        hK4long = 0
        hK5shortatt = 0
        hK5midatt = 0
        hK5longatt = 0
        hK5shortmade = 0
        hK5midmade = 0
        hK5longmade = 0
        hK5long = 0


        ' The sack counters are set to zero a second time, in the same order as near the start of
        ' the method, followed by the lineman counters.
        vQB1sackn = 0
        vQB1sacky = 0
        vQB2sackn = 0
        vQB2sacky = 0
        vQB3sackn = 0
        vQB3sacky = 0
        vQB4sackn = 0
        vQB4sacky = 0
        vRB1sackn = 0
        vRB1sacky = 0
        vRB2sackn = 0
        vRB2sacky = 0
        vRB3sackn = 0
        vRB3sacky = 0
        vRB4sackn = 0
        vRB4sacky = 0
        vRB5sackn = 0
        vRB5sacky = 0
        vWR1sackn = 0
        vWR1sacky = 0
        vWR2sackn = 0
        vWR2sacky = 0
        vWR3sackn = 0
        vWR3sacky = 0
        vWR4sackn = 0
        vWR4sacky = 0
        vWR5sackn = 0
        vWR5sacky = 0
        vWR6sackn = 0
        vWR6sacky = 0
        vWR7sackn = 0
        vWR7sacky = 0
        vWR8sackn = 0
        vWR8sacky = 0
        hQB1sackn = 0
        hQB1sacky = 0
        hQB2sackn = 0
        hQB2sacky = 0
        hQB3sackn = 0
        hQB3sacky = 0
        hQB4sackn = 0
        hQB4sacky = 0
        hRB1sackn = 0
        hRB1sacky = 0
        hRB2sackn = 0
        hRB2sacky = 0
        hRB3sackn = 0
        hRB3sacky = 0
        hRB4sackn = 0
        hRB4sacky = 0
        hRB5sackn = 0
        hRB5sacky = 0
        hWR1sackn = 0
        hWR1sacky = 0
        hWR2sackn = 0
        hWR2sacky = 0
        hWR3sackn = 0
        hWR3sacky = 0
        hWR4sackn = 0
        hWR4sacky = 0
        hWR5sackn = 0
        hWR5sacky = 0
        hWR6sackn = 0
        hWR6sacky = 0
        hWR7sackn = 0
        hWR7sacky = 0
        hWR8sackn = 0
        hWR8sacky = 0
        ' Each of the eight linemen per side has four counters, with the suffixes PBg, PBb, RBg
        ' and RBb. All sixty-four start at zero before the injury checks run.
        vOL1PBg = 0
        vOL1PBb = 0
        vOL1RBg = 0
        vOL1RBb = 0
        vOL2PBg = 0
        vOL2PBb = 0
        vOL2RBg = 0
        vOL2RBb = 0
        vOL3PBg = 0
        vOL3PBb = 0
        vOL3RBg = 0
        vOL3RBb = 0
        vOL4PBg = 0
        vOL4PBb = 0
        vOL4RBg = 0
        vOL4RBb = 0
        vOL5PBg = 0
        vOL5PBb = 0
        vOL5RBg = 0
        vOL5RBb = 0
        vOL6PBg = 0
        vOL6PBb = 0
        vOL6RBg = 0
        vOL6RBb = 0
        vOL7PBg = 0
        vOL7PBb = 0
        vOL7RBg = 0
        vOL7RBb = 0
        vOL8PBg = 0
        vOL8PBb = 0
        vOL8RBg = 0
        vOL8RBb = 0
        hOL1PBg = 0
        hOL1PBb = 0
        hOL1RBg = 0
        hOL1RBb = 0
        hOL2PBg = 0
        hOL2PBb = 0
        hOL2RBg = 0
        hOL2RBb = 0
        hOL3PBg = 0
        hOL3PBb = 0
        hOL3RBg = 0
        hOL3RBb = 0
        hOL4PBg = 0
        hOL4PBb = 0
        hOL4RBg = 0
        hOL4RBb = 0
        hOL5PBg = 0
        hOL5PBb = 0
        hOL5RBg = 0
        hOL5RBb = 0
        hOL6PBg = 0
        hOL6PBb = 0
        hOL6RBg = 0
        hOL6RBb = 0
        hOL7PBg = 0
        hOL7PBb = 0
        hOL7RBg = 0
        hOL7RBb = 0
        hOL8PBg = 0
        hOL8PBb = 0
        hOL8RBg = 0
        hOL8RBb = 0


        ' Every injury flag is cleared first so that only the checks below can set it. The checks
        ' only ever set True, so without this reset a player flagged in an earlier game would stay
        ' flagged.
        vQB1injured = False
        vQB2injured = False
        vQB3injured = False
        vQB4injured = False
        vRB1injured = False
        vRB2injured = False
        vRB3injured = False
        vRB4injured = False
        vRB5injured = False
        vK1injured = False
        vK2injured = False
        vK3injured = False
        vK4injured = False
        vK5injured = False
        vKR1injured = False
        vKR2injured = False
        vKR3injured = False
        vKR4injured = False
        vWR1injured = False
        vWR2injured = False
        vWR3injured = False
        vWR4injured = False
        vWR5injured = False
        vWR6injured = False
        vWR7injured = False
        vWR8injured = False
        vOL1injured = False
        vOL2injured = False
        vOL3injured = False
        vOL4injured = False
        vOL5injured = False
        vOL6injured = False
        vOL7injured = False
        vOL8injured = False
        vDB1injured = False
        vDB2injured = False
        vDB3injured = False
        vDB4injured = False
        vDB5injured = False
        vDB6injured = False
        vLB1injured = False
        vLB2injured = False
        vLB3injured = False
        vLB4injured = False
        vLB5injured = False
        vLB6injured = False
        vDL1injured = False
        vDL2injured = False
        vDL3injured = False
        vDL4injured = False
        vDL5injured = False
        vDL6injured = False
        hQB1injured = False
        hQB2injured = False
        hQB3injured = False
        hQB4injured = False
        hRB1injured = False
        hRB2injured = False
        hRB3injured = False
        hRB4injured = False
        hRB5injured = False
        hK1injured = False
        hK2injured = False
        hK3injured = False
        hK4injured = False
        hK5injured = False
        hKR1injured = False
        hKR2injured = False
        hKR3injured = False
        hKR4injured = False
        hWR1injured = False
        hWR2injured = False
        hWR3injured = False
        hWR4injured = False
        hWR5injured = False
        hWR6injured = False
        hWR7injured = False
        hWR8injured = False
        hOL1injured = False
        hOL2injured = False
        hOL3injured = False
        hOL4injured = False
        hOL5injured = False
        hOL6injured = False
        hOL7injured = False
        hOL8injured = False
        hDB1injured = False
        hDB2injured = False
        hDB3injured = False
        hDB4injured = False
        hDB5injured = False
        hDB6injured = False
        hLB1injured = False
        hLB2injured = False
        hLB3injured = False
        hLB4injured = False
        hLB5injured = False
        hLB6injured = False
        hDL1injured = False
        hDL2injured = False
        hDL3injured = False
        hDL4injured = False
        hDL5injured = False
        hDL6injured = False


        ' These counts start at the full number of rows checked below: four QBs, five RBs, eight
        ' WRs and eight OL, six per defensive group and five kickers. The injury checks then
        ' subtract from them, so these assignments must come before those checks. Both Noinjury
        ' flags start down, whatever a previous game left raised.
        vDBactive = 6
        vLBactive = 6
        vDLactive = 6
        hDBactive = 6
        hLBactive = 6
        hDLactive = 6
        vKactive = 5
        hKactive = 5
        vQBactive = 4
        vRBactive = 5
        vWRactive = 8
        vOLactive = 8
        hQBactive = 4
        hRBactive = 5
        hWRactive = 8
        hOLactive = 8
        vNoinjury = 0
        hNoinjury = 0


        ' A player counts as unavailable if the name cell is struck out or the rating cell is not
        ' numeric. FontStyle is a flags enum and "=" needs an exact match, so a cell that is Bold
        ' and Strikeout together is not treated as struck out. VB "Or" does not short-circuit, so
        ' both tests always run. Each cell's own Style.Font must be set, because a cell style's
        ' Font is Nothing until assigned. IsNumeric returns False for an empty or Nothing value,
        ' so a blank rating also marks the player unavailable.
        If TeamSelect.vQBData.Item(1, 0).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vQBData.Item(2, 0).Value) = False Then vQB1injured = True : vQBactive -= 1
        ' In a single-line If, every statement after Then belongs to the condition, including the
        ' one after the colon. The flag and the decrement therefore happen together or not at all.
        ' TeamSelect's QB grid needs at least four rows, or Item throws
        ' ArgumentOutOfRangeException.
        If TeamSelect.vQBData.Item(1, 1).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vQBData.Item(2, 1).Value) = False Then vQB2injured = True : vQBactive -= 1
        If TeamSelect.vQBData.Item(1, 2).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vQBData.Item(2, 2).Value) = False Then vQB3injured = True : vQBactive -= 1
        ' Worked example: rows 0 and 2 are clean, row 1 is struck out and row 3 has a blank
        ' rating. vQB2injured and vQB4injured become True, and vQBactive goes 4, then 3, then 2,
        ' ending at 2.
        If TeamSelect.vQBData.Item(1, 3).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vQBData.Item(2, 3).Value) = False Then vQB4injured = True : vQBactive -= 1
        ' Column pairs differ by grid and must follow the TeamSelect layouts. QB, OL, LB and DL
        ' use columns 1 and 2. RB and WR use 4 and 5. DB and K use 3 and 4. KR uses 2 and 3.
        If TeamSelect.vRBData.Item(4, 0).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vRBData.Item(5, 0).Value) = False Then vRB1injured = True : vRBactive -= 1
        If TeamSelect.vRBData.Item(4, 1).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vRBData.Item(5, 1).Value) = False Then vRB2injured = True : vRBactive -= 1
        If TeamSelect.vRBData.Item(4, 2).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vRBData.Item(5, 2).Value) = False Then vRB3injured = True : vRBactive -= 1
        If TeamSelect.vRBData.Item(4, 3).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vRBData.Item(5, 3).Value) = False Then vRB4injured = True : vRBactive -= 1
        If TeamSelect.vRBData.Item(4, 4).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vRBData.Item(5, 4).Value) = False Then vRB5injured = True : vRBactive -= 1
        ' The WR checks read rows 0 to 7 of TeamSelect's WR grid, so that grid needs eight rows.
        ' vWRactive starts at 8 and loses one per failing row.
        If TeamSelect.vWRdata.Item(4, 0).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vWRdata.Item(5, 0).Value) = False Then vWR1injured = True : vWRactive -= 1
        If TeamSelect.vWRdata.Item(4, 1).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vWRdata.Item(5, 1).Value) = False Then vWR2injured = True : vWRactive -= 1
        If TeamSelect.vWRdata.Item(4, 2).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vWRdata.Item(5, 2).Value) = False Then vWR3injured = True : vWRactive -= 1
        If TeamSelect.vWRdata.Item(4, 3).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vWRdata.Item(5, 3).Value) = False Then vWR4injured = True : vWRactive -= 1
        If TeamSelect.vWRdata.Item(4, 4).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vWRdata.Item(5, 4).Value) = False Then vWR5injured = True : vWRactive -= 1
        If TeamSelect.vWRdata.Item(4, 5).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vWRdata.Item(5, 5).Value) = False Then vWR6injured = True : vWRactive -= 1
        If TeamSelect.vWRdata.Item(4, 6).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vWRdata.Item(5, 6).Value) = False Then vWR7injured = True : vWRactive -= 1
        If TeamSelect.vWRdata.Item(4, 7).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vWRdata.Item(5, 7).Value) = False Then vWR8injured = True : vWRactive -= 1
        ' For linemen and the defensive groups, unavailability also blanks the games-played
        ' marker. Available players get "1", so every one of these markers is rewritten on each
        ' load, not carried over.
        If TeamSelect.vOLdata.Item(1, 0).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vOLdata.Item(2, 0).Value) = False Then
            vOL1injured = True
            vOL1gp = ""
            vOLactive -= 1
        Else
            vOL1gp = "1"
        End If
        If TeamSelect.vOLdata.Item(1, 1).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vOLdata.Item(2, 1).Value) = False Then
            vOL2injured = True
            vOL2gp = ""
            vOLactive -= 1
        Else
            vOL2gp = "1"
        End If
        If TeamSelect.vOLdata.Item(1, 2).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vOLdata.Item(2, 2).Value) = False Then
            vOL3injured = True
            vOL3gp = ""
            vOLactive -= 1
        Else
            vOL3gp = "1"
        End If
        If TeamSelect.vOLdata.Item(1, 3).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vOLdata.Item(2, 3).Value) = False Then
            vOL4injured = True
            vOL4gp = ""
            vOLactive -= 1
        Else
            vOL4gp = "1"
        End If
        If TeamSelect.vOLdata.Item(1, 4).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vOLdata.Item(2, 4).Value) = False Then
            vOL5injured = True
            vOL5gp = ""
            vOLactive -= 1
        Else
            vOL5gp = "1"
        End If
        If TeamSelect.vOLdata.Item(1, 5).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vOLdata.Item(2, 5).Value) = False Then
            vOL6injured = True
            vOL6gp = ""
            vOLactive -= 1
        Else
            vOL6gp = "1"
        End If
        If TeamSelect.vOLdata.Item(1, 6).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vOLdata.Item(2, 6).Value) = False Then
            vOL7injured = True
            vOL7gp = ""
            vOLactive -= 1
        Else
            vOL7gp = "1"
        End If
        If TeamSelect.vOLdata.Item(1, 7).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vOLdata.Item(2, 7).Value) = False Then
            vOL8injured = True
            vOL8gp = ""
            vOLactive -= 1
        Else
            vOL8gp = "1"
        End If
        ' Each unavailable defensive back lowers vDBactive from its starting 6. The count
        ' therefore ends between 0 and 6 and always equals the number of available rows among the
        ' six checked.
        If TeamSelect.vDBdata.Item(3, 0).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vDBdata.Item(4, 0).Value) = False Then
            vDB1injured = True
            vDB1gp = ""
            vDBactive -= 1
        Else
            vDB1gp = "1"
        End If
        If TeamSelect.vDBdata.Item(3, 1).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vDBdata.Item(4, 1).Value) = False Then
            vDB2injured = True
            vDB2gp = ""
            vDBactive -= 1
        Else
            vDB2gp = "1"
        End If
        If TeamSelect.vDBdata.Item(3, 2).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vDBdata.Item(4, 2).Value) = False Then
            vDB3injured = True
            vDB3gp = ""
            vDBactive -= 1
        Else
            vDB3gp = "1"
        End If
        If TeamSelect.vDBdata.Item(3, 3).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vDBdata.Item(4, 3).Value) = False Then
            vDB4injured = True
            vDB4gp = ""
            vDBactive -= 1
        Else
            vDB4gp = "1"
        End If
        If TeamSelect.vDBdata.Item(3, 4).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vDBdata.Item(4, 4).Value) = False Then
            vDB5injured = True
            vDB5gp = ""
            vDBactive -= 1
        Else
            vDB5gp = "1"
        End If
        If TeamSelect.vDBdata.Item(3, 5).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vDBdata.Item(4, 5).Value) = False Then
            vDB6injured = True
            vDB6gp = ""
            vDBactive -= 1
        Else
            vDB6gp = "1"
        End If
        ' Linebackers follow the OL layout, columns 1 and 2 over rows 0 to 5. Each failing row
        ' lowers vLBactive from 6 and leaves an empty marker, and each passing row gets "1".
        If TeamSelect.vLBdata.Item(1, 0).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vLBdata.Item(2, 0).Value) = False Then
            vLB1injured = True
            vLB1gp = ""
            vLBactive -= 1
        Else
            vLB1gp = "1"
        End If
        If TeamSelect.vLBdata.Item(1, 1).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vLBdata.Item(2, 1).Value) = False Then
            vLB2injured = True
            vLB2gp = ""
            vLBactive -= 1
        Else
            vLB2gp = "1"
        End If
        If TeamSelect.vLBdata.Item(1, 2).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vLBdata.Item(2, 2).Value) = False Then
            vLB3injured = True
            vLB3gp = ""
            vLBactive -= 1
        Else
            vLB3gp = "1"
        End If
        If TeamSelect.vLBdata.Item(1, 3).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vLBdata.Item(2, 3).Value) = False Then
            vLB4injured = True
            vLB4gp = ""
            vLBactive -= 1
        Else
            vLB4gp = "1"
        End If
        If TeamSelect.vLBdata.Item(1, 4).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vLBdata.Item(2, 4).Value) = False Then
            vLB5injured = True
            vLB5gp = ""
            vLBactive -= 1
        Else
            vLB5gp = "1"
        End If
        If TeamSelect.vLBdata.Item(1, 5).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vLBdata.Item(2, 5).Value) = False Then
            vLB6injured = True
            vLB6gp = ""
            vLBactive -= 1
        Else
            vLB6gp = "1"
        End If
        ' Defensive linemen use the same six-row pattern. vDLactive ends between 0 and 6, and
        ' every row ends with either "1" or "" as its marker.
        If TeamSelect.vDLdata.Item(1, 0).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vDLdata.Item(2, 0).Value) = False Then
            vDL1injured = True
            vDL1gp = ""
            vDLactive -= 1
        Else
            vDL1gp = "1"
        End If
        If TeamSelect.vDLdata.Item(1, 1).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vDLdata.Item(2, 1).Value) = False Then
            vDL2injured = True
            vDL2gp = ""
            vDLactive -= 1
        Else
            vDL2gp = "1"
        End If
        If TeamSelect.vDLdata.Item(1, 2).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vDLdata.Item(2, 2).Value) = False Then
            vDL3injured = True
            vDL3gp = ""
            vDLactive -= 1
        Else
            vDL3gp = "1"
        End If
        If TeamSelect.vDLdata.Item(1, 3).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vDLdata.Item(2, 3).Value) = False Then
            vDL4injured = True
            vDL4gp = ""
            vDLactive -= 1
        Else
            vDL4gp = "1"
        End If
        If TeamSelect.vDLdata.Item(1, 4).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vDLdata.Item(2, 4).Value) = False Then
            vDL5injured = True
            vDL5gp = ""
            vDLactive -= 1
        Else
            vDL5gp = "1"
        End If
        If TeamSelect.vDLdata.Item(1, 5).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vDLdata.Item(2, 5).Value) = False Then
            vDL6injured = True
            vDL6gp = ""
            vDLactive -= 1
        Else
            vDL6gp = "1"
        End If
        ' Kickers are counted like the defensive groups: vKactive starts at 5 and loses one per
        ' unavailable kicker, ending between 0 and 5. No games-played marker is kept for kickers
        ' here.
        If TeamSelect.vKdata.Item(3, 0).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vKdata.Item(4, 0).Value) = False Then
            vK1injured = True
            vKactive -= 1
        End If
        If TeamSelect.vKdata.Item(3, 1).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vKdata.Item(4, 1).Value) = False Then
            vK2injured = True
            vKactive -= 1
        End If
        If TeamSelect.vKdata.Item(3, 2).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vKdata.Item(4, 2).Value) = False Then
            vK3injured = True
            vKactive -= 1
        End If
        If TeamSelect.vKdata.Item(3, 3).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vKdata.Item(4, 3).Value) = False Then
            vK4injured = True
            vKactive -= 1
        End If
        If TeamSelect.vKdata.Item(3, 4).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vKdata.Item(4, 4).Value) = False Then
            vK5injured = True
            vKactive -= 1
        End If
        ' Kick returners get only a flag. There is no active count and no games-played marker for
        ' them, so these four lines change nothing else in this method.
        If TeamSelect.vKRdata.Item(2, 0).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vKRdata.Item(3, 0).Value) = False Then vKR1injured = True
        If TeamSelect.vKRdata.Item(2, 1).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vKRdata.Item(3, 1).Value) = False Then vKR2injured = True
        If TeamSelect.vKRdata.Item(2, 2).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vKRdata.Item(3, 2).Value) = False Then vKR3injured = True
        If TeamSelect.vKRdata.Item(2, 3).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.vKRdata.Item(3, 3).Value) = False Then vKR4injured = True


        ' The home checks repeat the visitor checks cell for cell on TeamSelect's home grids.
        ' Casing differences such as hQBdata against vQBData do not matter, because Visual Basic
        ' names are case-insensitive.
        If TeamSelect.hQBdata.Item(1, 0).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hQBdata.Item(2, 0).Value) = False Then hQB1injured = True : hQBactive -= 1
        If TeamSelect.hQBdata.Item(1, 1).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hQBdata.Item(2, 1).Value) = False Then hQB2injured = True : hQBactive -= 1
        If TeamSelect.hQBdata.Item(1, 2).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hQBdata.Item(2, 2).Value) = False Then hQB3injured = True : hQBactive -= 1
        If TeamSelect.hQBdata.Item(1, 3).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hQBdata.Item(2, 3).Value) = False Then hQB4injured = True : hQBactive -= 1
        ' hRBactive starts at 5 and drops by one for each home RB row whose name cell is struck
        ' out or whose rating is not numeric.
        If TeamSelect.hRBdata.Item(4, 0).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hRBdata.Item(5, 0).Value) = False Then hRB1injured = True : hRBactive -= 1
        If TeamSelect.hRBdata.Item(4, 1).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hRBdata.Item(5, 1).Value) = False Then hRB2injured = True : hRBactive -= 1
        If TeamSelect.hRBdata.Item(4, 2).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hRBdata.Item(5, 2).Value) = False Then hRB3injured = True : hRBactive -= 1
        If TeamSelect.hRBdata.Item(4, 3).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hRBdata.Item(5, 3).Value) = False Then hRB4injured = True : hRBactive -= 1
        If TeamSelect.hRBdata.Item(4, 4).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hRBdata.Item(5, 4).Value) = False Then hRB5injured = True : hRBactive -= 1
        ' Home WR rows 0 to 7 are checked the same way. With two failing rows, for example,
        ' hWRactive ends at 6.
        If TeamSelect.hWRdata.Item(4, 0).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hWRdata.Item(5, 0).Value) = False Then hWR1injured = True : hWRactive -= 1
        If TeamSelect.hWRdata.Item(4, 1).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hWRdata.Item(5, 1).Value) = False Then hWR2injured = True : hWRactive -= 1
        If TeamSelect.hWRdata.Item(4, 2).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hWRdata.Item(5, 2).Value) = False Then hWR3injured = True : hWRactive -= 1
        If TeamSelect.hWRdata.Item(4, 3).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hWRdata.Item(5, 3).Value) = False Then hWR4injured = True : hWRactive -= 1
        If TeamSelect.hWRdata.Item(4, 4).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hWRdata.Item(5, 4).Value) = False Then hWR5injured = True : hWRactive -= 1
        If TeamSelect.hWRdata.Item(4, 5).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hWRdata.Item(5, 5).Value) = False Then hWR6injured = True : hWRactive -= 1
        If TeamSelect.hWRdata.Item(4, 6).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hWRdata.Item(5, 6).Value) = False Then hWR7injured = True : hWRactive -= 1
        If TeamSelect.hWRdata.Item(4, 7).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hWRdata.Item(5, 7).Value) = False Then hWR8injured = True : hWRactive -= 1
        ' On failure, home linemen get the injury flag, an empty marker and a decrement. Otherwise
        ' they get "1", exactly as in the visitor OL block.
        If TeamSelect.hOLdata.Item(1, 0).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hOLdata.Item(2, 0).Value) = False Then
            hOL1injured = True
            hOL1gp = ""
            hOLactive -= 1
        Else
            hOL1gp = "1"
        End If
        If TeamSelect.hOLdata.Item(1, 1).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hOLdata.Item(2, 1).Value) = False Then
            hOL2injured = True
            hOL2gp = ""
            hOLactive -= 1
        Else
            hOL2gp = "1"
        End If
        If TeamSelect.hOLdata.Item(1, 2).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hOLdata.Item(2, 2).Value) = False Then
            hOL3injured = True
            hOL3gp = ""
            hOLactive -= 1
        Else
            hOL3gp = "1"
        End If
        If TeamSelect.hOLdata.Item(1, 3).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hOLdata.Item(2, 3).Value) = False Then
            hOL4injured = True
            hOL4gp = ""
            hOLactive -= 1
        Else
            hOL4gp = "1"
        End If
        If TeamSelect.hOLdata.Item(1, 4).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hOLdata.Item(2, 4).Value) = False Then
            hOL5injured = True
            hOL5gp = ""
            hOLactive -= 1
        Else
            hOL5gp = "1"
        End If
        If TeamSelect.hOLdata.Item(1, 5).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hOLdata.Item(2, 5).Value) = False Then
            hOL6injured = True
            hOL6gp = ""
            hOLactive -= 1
        Else
            hOL6gp = "1"
        End If
        If TeamSelect.hOLdata.Item(1, 6).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hOLdata.Item(2, 6).Value) = False Then
            hOL7injured = True
            hOL7gp = ""
            hOLactive -= 1
        Else
            hOL7gp = "1"
        End If
        If TeamSelect.hOLdata.Item(1, 7).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hOLdata.Item(2, 7).Value) = False Then
            hOL8injured = True
            hOL8gp = ""
            hOLactive -= 1
        Else
            hOL8gp = "1"
        End If
        ' Home DBs read columns 3 and 4, like the visitor DB grid, and hDBactive ends between 0
        ' and 6.
        If TeamSelect.hDBdata.Item(3, 0).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hDBdata.Item(4, 0).Value) = False Then
            hDB1injured = True
            hDB1gp = ""
            hDBactive -= 1
        Else
            hDB1gp = "1"
        End If
        If TeamSelect.hDBdata.Item(3, 1).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hDBdata.Item(4, 1).Value) = False Then
            hDB2injured = True
            hDB2gp = ""
            hDBactive -= 1
        Else
            hDB2gp = "1"
        End If
        If TeamSelect.hDBdata.Item(3, 2).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hDBdata.Item(4, 2).Value) = False Then
            hDB3injured = True
            hDB3gp = ""
            hDBactive -= 1
        Else
            hDB3gp = "1"
        End If
        If TeamSelect.hDBdata.Item(3, 3).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hDBdata.Item(4, 3).Value) = False Then
            hDB4injured = True
            hDB4gp = ""
            hDBactive -= 1
        Else
            hDB4gp = "1"
        End If
        If TeamSelect.hDBdata.Item(3, 4).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hDBdata.Item(4, 4).Value) = False Then
            hDB5injured = True
            hDB5gp = ""
            hDBactive -= 1
        Else
            hDB5gp = "1"
        End If
        If TeamSelect.hDBdata.Item(3, 5).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hDBdata.Item(4, 5).Value) = False Then
            hDB6injured = True
            hDB6gp = ""
            hDBactive -= 1
        Else
            hDB6gp = "1"
        End If
        ' Home LB rows 0 to 5 lower hLBactive from 6 and set their markers the same way as the
        ' visitor linebackers.
        If TeamSelect.hLBdata.Item(1, 0).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hLBdata.Item(2, 0).Value) = False Then
            hLB1injured = True
            hLB1gp = ""
            hLBactive -= 1
        Else
            hLB1gp = "1"
        End If
        If TeamSelect.hLBdata.Item(1, 1).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hLBdata.Item(2, 1).Value) = False Then
            hLB2injured = True
            hLB2gp = ""
            hLBactive -= 1
        Else
            hLB2gp = "1"
        End If
        If TeamSelect.hLBdata.Item(1, 2).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hLBdata.Item(2, 2).Value) = False Then
            hLB3injured = True
            hLB3gp = ""
            hLBactive -= 1
        Else
            hLB3gp = "1"
        End If
        If TeamSelect.hLBdata.Item(1, 3).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hLBdata.Item(2, 3).Value) = False Then
            hLB4injured = True
            hLB4gp = ""
            hLBactive -= 1
        Else
            hLB4gp = "1"
        End If
        If TeamSelect.hLBdata.Item(1, 4).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hLBdata.Item(2, 4).Value) = False Then
            hLB5injured = True
            hLB5gp = ""
            hLBactive -= 1
        Else
            hLB5gp = "1"
        End If
        If TeamSelect.hLBdata.Item(1, 5).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hLBdata.Item(2, 5).Value) = False Then
            hLB6injured = True
            hLB6gp = ""
            hLBactive -= 1
        Else
            hLB6gp = "1"
        End If
        ' Home DL rows 0 to 5 lower hDLactive from 6, matching the visitor DL block.
        If TeamSelect.hDLdata.Item(1, 0).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hDLdata.Item(2, 0).Value) = False Then
            hDL1injured = True
            hDL1gp = ""
            hDLactive -= 1
        Else
            hDL1gp = "1"
        End If
        If TeamSelect.hDLdata.Item(1, 1).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hDLdata.Item(2, 1).Value) = False Then
            hDL2injured = True
            hDL2gp = ""
            hDLactive -= 1
        Else
            hDL2gp = "1"
        End If
        If TeamSelect.hDLdata.Item(1, 2).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hDLdata.Item(2, 2).Value) = False Then
            hDL3injured = True
            hDL3gp = ""
            hDLactive -= 1
        Else
            hDL3gp = "1"
        End If
        If TeamSelect.hDLdata.Item(1, 3).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hDLdata.Item(2, 3).Value) = False Then
            hDL4injured = True
            hDL4gp = ""
            hDLactive -= 1
        Else
            hDL4gp = "1"
        End If
        If TeamSelect.hDLdata.Item(1, 4).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hDLdata.Item(2, 4).Value) = False Then
            hDL5injured = True
            hDL5gp = ""
            hDLactive -= 1
        Else
            hDL5gp = "1"
        End If
        If TeamSelect.hDLdata.Item(1, 5).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hDLdata.Item(2, 5).Value) = False Then
            hDL6injured = True
            hDL6gp = ""
            hDLactive -= 1
        Else
            hDL6gp = "1"
        End If
        ' Home kickers lower hKactive from 5 and, as on the visitor side, keep no games-played
        ' marker.
        If TeamSelect.hKdata.Item(3, 0).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hKdata.Item(4, 0).Value) = False Then
            hK1injured = True
            hKactive -= 1
        End If
        If TeamSelect.hKdata.Item(3, 1).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hKdata.Item(4, 1).Value) = False Then
            hK2injured = True
            hKactive -= 1
        End If
        If TeamSelect.hKdata.Item(3, 2).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hKdata.Item(4, 2).Value) = False Then
            hK3injured = True
            hKactive -= 1
        End If
        If TeamSelect.hKdata.Item(3, 3).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hKdata.Item(4, 3).Value) = False Then
            hK4injured = True
            hKactive -= 1
        End If
        If TeamSelect.hKdata.Item(3, 4).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hKdata.Item(4, 4).Value) = False Then
            hK5injured = True
            hKactive -= 1
        End If
        ' Home kick returners get only a flag, with no count and no marker, as for the visitors.
        If TeamSelect.hKRdata.Item(2, 0).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hKRdata.Item(3, 0).Value) = False Then hKR1injured = True
        If TeamSelect.hKRdata.Item(2, 1).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hKRdata.Item(3, 1).Value) = False Then hKR2injured = True
        If TeamSelect.hKRdata.Item(2, 2).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hKRdata.Item(3, 2).Value) = False Then hKR3injured = True
        If TeamSelect.hKRdata.Item(2, 3).Style.Font.Style = FontStyle.Strikeout Or IsNumeric(TeamSelect.hKRdata.Item(3, 3).Value) = False Then hKR4injured = True


        ' Each side starts with three timeouts, and the timeout boxes further down display these
        ' values.
        vTOL = 3
        hTOL = 3
        ' Passing, receiving, rushing, kicking, defensive and return stats are zeroed for every
        ' roster slot on both sides, so nothing carries over from a previous game.
        vQB1pc = 0
        vQB2pc = 0
        vQB3pc = 0
        vQB4pc = 0
        vQB1pa = 0
        vQB2pa = 0
        vQB3pa = 0
        vQB4pa = 0
        vQB1py = 0
        vQB2py = 0
        vQB3py = 0
        vQB4py = 0
        vQB1pt = 0
        vQB2pt = 0
        vQB3pt = 0
        vQB4pt = 0
        vQB1pi = 0
        vQB2pi = 0
        vQB3pi = 0
        vQB4pi = 0
        ' Visual Basic identifiers are case-insensitive, so vRb1pc and vRB1pa resolve to their
        ' declarations however the letters are cased. A search for these names has to ignore case.
        vRb1pc = 0
        vRb2pc = 0
        vRb3pc = 0
        vRb4pc = 0
        vRb5pc = 0
        vRB1pa = 0
        vRB2pa = 0
        vRB3pa = 0
        vRB4pa = 0
        vRB5pa = 0
        vRB1py = 0
        vRB2py = 0
        vRB3py = 0
        vRB4py = 0
        vRB5py = 0
        vRB1pt = 0
        vRB2pt = 0
        vRB3pt = 0
        vRB4pt = 0
        vRB5pt = 0
        vRB1pi = 0
        vRB2pi = 0
        vRB3pi = 0
        vRB4pi = 0
        vRB5pi = 0
        vWR1pc = 0
        vWR2pc = 0
        vWR3pc = 0
        vWR4pc = 0
        vWR5pc = 0
        vWR6pc = 0
        vWR7pc = 0
        vWR8pc = 0
        vWR1pa = 0
        vWR2pa = 0
        vWR3pa = 0
        vWR4pa = 0
        vWR5pa = 0
        vWR6pa = 0
        vWR7pa = 0
        vWR8pa = 0
        vWR1py = 0
        vWR2py = 0
        vWR3py = 0
        vWR4py = 0
        vWR5py = 0
        vWR6py = 0
        vWR7py = 0
        vWR8py = 0
        vWR1pt = 0
        vWR2pt = 0
        vWR3pt = 0
        vWR4pt = 0
        vWR5pt = 0
        vWR6pt = 0
        vWR7pt = 0
        vWR8pt = 0
        vWR1pi = 0
        vWR2pi = 0
        vWR3pi = 0
        vWR4pi = 0
        vWR5pi = 0
        vWR6pi = 0
        vWR7pi = 0
        vWR8pi = 0
        ' The kicker slots carry the same five counters, pc, pa, py, pt and pi, as the QB, RB and
        ' WR slots above. Every offensive slot is reset the same way.
        vK1pc = 0
        vK2pc = 0
        vK3pc = 0
        vK4pc = 0
        vK5pc = 0
        vK1pa = 0
        vK2pa = 0
        vK3pa = 0
        vK4pa = 0
        vK5pa = 0
        vK1py = 0
        vK2py = 0
        vK3py = 0
        vK4py = 0
        vK5py = 0
        vK1pt = 0
        vK2pt = 0
        vK3pt = 0
        vK4pt = 0
        vK5pt = 0
        vK1pi = 0
        vK2pi = 0
        vK3pi = 0
        vK4pi = 0
        vK5pi = 0
        ' Each RB slot here, and each WR slot further down, has four counters with the suffixes c,
        ' cy, ct and cf.
        vRb1c = 0
        vRb2c = 0
        vRb3c = 0
        vRb4c = 0
        vRb5c = 0
        vRb1cy = 0
        vRb2cy = 0
        vRb3cy = 0
        vRb4cy = 0
        vRb5cy = 0
        vRb1ct = 0
        vRb2ct = 0
        vRb3ct = 0
        vRb4ct = 0
        vRb5ct = 0
        vRb1cf = 0
        vRb2cf = 0
        vRb3cf = 0
        vRb4cf = 0
        vRb5cf = 0
        ' A second set of four counters, r, ry, rt and rf, follows for every RB and then every WR
        ' slot.
        vRB1r = 0
        vRB2r = 0
        vRB3r = 0
        vRB4r = 0
        vRB5r = 0
        vRB1ry = 0
        vRB2ry = 0
        vRB3ry = 0
        vRB4ry = 0
        vRB5ry = 0
        vRB1rt = 0
        vRB2rt = 0
        vRB3rt = 0
        vRB4rt = 0
        vRB5rt = 0
        vRB1rf = 0
        vRB2rf = 0
        vRB3rf = 0
        vRB4rf = 0
        vRB5rf = 0
        vWR1c = 0
        vWR2c = 0
        vWR3c = 0
        vWR4c = 0
        vWR5c = 0
        vWR6c = 0
        vWR7c = 0
        vWR8c = 0
        vWR1cy = 0
        vWR2cy = 0
        vWR3cy = 0
        vWR4cy = 0
        vWR5cy = 0
        vWR6cy = 0
        vWR7cy = 0
        vWR8cy = 0
        vWR1ct = 0
        vWR2ct = 0
        vWR3ct = 0
        vWR4ct = 0
        vWR5ct = 0
        vWR6ct = 0
        vWR7ct = 0
        vWR8ct = 0
        vWR1cf = 0
        vWR2cf = 0
        vWR3cf = 0
        vWR4cf = 0
        vWR5cf = 0
        vWR6cf = 0
        vWR7cf = 0
        vWR8cf = 0
        vWR1r = 0
        vWR2r = 0
        vWR3r = 0
        vWR4r = 0
        vWR5r = 0
        vWR6r = 0
        vWR7r = 0
        vWR8r = 0
        vWR1ry = 0
        vWR2ry = 0
        vWR3ry = 0
        vWR4ry = 0
        vWR5ry = 0
        vWR6ry = 0
        vWR7ry = 0
        vWR8ry = 0
        vWR1rt = 0
        vWR2rt = 0
        vWR3rt = 0
        vWR4rt = 0
        vWR5rt = 0
        vWR6rt = 0
        vWR7rt = 0
        vWR8rt = 0
        vWR1rf = 0
        vWR2rf = 0
        vWR3rf = 0
        vWR4rf = 0
        vWR5rf = 0
        vWR6rf = 0
        vWR7rf = 0
        vWR8rf = 0
        ' The field goal counters of all five kickers per side are zeroed once more, grouped by
        ' range here rather than by kicker as in the earlier block.
        vK1shortatt = 0
        vK2shortatt = 0
        vK3shortatt = 0
        vK4shortatt = 0
        vK5shortatt = 0
        vK1midatt = 0
        vK2midatt = 0
        vK3midatt = 0
        vK4midatt = 0
        vK5midatt = 0
        vK1longatt = 0
        vK2longatt = 0
        vK3longatt = 0
        vK4longatt = 0
        vK5longatt = 0
        vK1shortmade = 0
        vK2shortmade = 0
        vK3shortmade = 0
        vK4shortmade = 0
        vK5shortmade = 0
        vK1midmade = 0
        vK2midmade = 0
        vK3midmade = 0
        vK4midmade = 0
        vK5midmade = 0
        vK1longmade = 0
        vK2longmade = 0
        vK3longmade = 0
        vK4longmade = 0
        vK5longmade = 0
        ' Per kicker, the Plong, punty and Pavg values come next, and then the KO and TB counters.
        vK1Plong = 0
        vK2Plong = 0
        vK3Plong = 0
        vK4Plong = 0
        vK5Plong = 0
        vK1punty = 0
        vK2punty = 0
        vK3punty = 0
        vK4punty = 0
        vK5punty = 0
        vK1Pavg = 0
        vK2Pavg = 0
        vK3Pavg = 0
        vK4Pavg = 0
        vK5Pavg = 0
        ' KO and TB are kept for all five kicker slots and start at zero like the rest.
        vK1KO = 0
        vK2KO = 0
        vK3KO = 0
        vK4KO = 0
        vK5KO = 0
        vK1TB = 0
        vK2TB = 0
        vK3TB = 0
        vK4TB = 0
        vK5TB = 0
        ' Each DB, LB and DL slot, six per group, carries five counters: i, s, tfl, td and tk.
        ' That makes ninety per side.
        vDB1i = 0
        vDB1s = 0
        vDB1tfl = 0
        vDB1td = 0
        vDB1tk = 0
        vDB2i = 0
        vDB2s = 0
        vDB2tfl = 0
        vDB2td = 0
        vDB2tk = 0
        vDB3i = 0
        vDB3s = 0
        vDB3tfl = 0
        vDB3td = 0
        vDB3tk = 0
        vDB4i = 0
        vDB4s = 0
        vDB4tfl = 0
        vDB4td = 0
        vDB4tk = 0
        vDB5i = 0
        vDB5s = 0
        vDB5tfl = 0
        vDB5td = 0
        vDB5tk = 0
        vDB6i = 0
        vDB6s = 0
        vDB6tfl = 0
        vDB6td = 0
        vDB6tk = 0
        vLB1i = 0
        vLB1s = 0
        vLB1tfl = 0
        vLB1td = 0
        vLB1tk = 0
        vLB2i = 0
        vLB2s = 0
        vLB2tfl = 0
        vLB2td = 0
        vLB2tk = 0
        vLB3i = 0
        vLB3s = 0
        vLB3tfl = 0
        vLB3td = 0
        vLB3tk = 0
        vLB4i = 0
        vLB4s = 0
        vLB4tfl = 0
        vLB4td = 0
        vLB4tk = 0
        vLB5i = 0
        vLB5s = 0
        vLB5tfl = 0
        vLB5td = 0
        vLB5tk = 0
        vLB6i = 0
        vLB6s = 0
        vLB6tfl = 0
        vLB6td = 0
        vLB6tk = 0
        vDL1i = 0
        vDL1s = 0
        vDL1tfl = 0
        vDL1td = 0
        vDL1tk = 0
        vDL2i = 0
        vDL2s = 0
        vDL2tfl = 0
        vDL2td = 0
        vDL2tk = 0
        vDL3i = 0
        vDL3s = 0
        vDL3tfl = 0
        vDL3td = 0
        vDL3tk = 0
        vDL4i = 0
        vDL4s = 0
        vDL4tfl = 0
        vDL4td = 0
        vDL4tk = 0
        vDL5i = 0
        vDL5s = 0
        vDL5tfl = 0
        vDL5td = 0
        vDL5tk = 0
        vDL6i = 0
        vDL6s = 0
        vDL6tfl = 0
        vDL6td = 0
        vDL6tk = 0
        ' The kick return counters krn, kry, krt and krf are kept for 23 slots per side: five RBs,
        ' four KRs, eight WRs and six DBs, which makes 92 counters.
        vRB1krn = 0
        vRB1kry = 0
        vRB1krt = 0
        vRB1krf = 0
        vRB2krn = 0
        vRB2kry = 0
        vRB2krt = 0
        vRB2krf = 0
        vRB3krn = 0
        vRB3kry = 0
        vRB3krt = 0
        vRB3krf = 0
        vRB4krn = 0
        vRB4kry = 0
        vRB4krt = 0
        vRB4krf = 0
        vRB5krn = 0
        vRB5kry = 0
        vRB5krt = 0
        vRB5krf = 0
        vKR1krn = 0
        vKR1kry = 0
        vKR1krt = 0
        vKR1krf = 0
        vKR2krn = 0
        vKR2kry = 0
        vKR2krt = 0
        vKR2krf = 0
        vKR3krn = 0
        vKR3kry = 0
        vKR3krt = 0
        vKR3krf = 0
        vKR4krn = 0
        vKR4kry = 0
        vKR4krt = 0
        vKR4krf = 0
        vWR1krn = 0
        vWR1kry = 0
        vWR1krt = 0
        vWR1krf = 0
        vWR2krn = 0
        vWR2kry = 0
        vWR2krt = 0
        vWR2krf = 0
        vWR3krn = 0
        vWR3kry = 0
        vWR3krt = 0
        vWR3krf = 0
        vWR4krn = 0
        vWR4kry = 0
        vWR4krt = 0
        vWR4krf = 0
        vWR5krn = 0
        vWR5kry = 0
        vWR5krt = 0
        vWR5krf = 0
        vWR6krn = 0
        vWR6kry = 0
        vWR6krt = 0
        vWR6krf = 0
        vWR7krn = 0
        vWR7kry = 0
        vWR7krt = 0
        vWR7krf = 0
        vWR8krn = 0
        vWR8kry = 0
        vWR8krt = 0
        vWR8krf = 0
        vDB1krn = 0
        vDB1kry = 0
        vDB1krt = 0
        vDB1krf = 0
        vDB2krn = 0
        vDB2kry = 0
        vDB2krt = 0
        vDB2krf = 0
        vDB3krn = 0
        vDB3kry = 0
        vDB3krt = 0
        vDB3krf = 0
        vDB4krn = 0
        vDB4kry = 0
        vDB4krt = 0
        vDB4krf = 0
        vDB5krn = 0
        vDB5kry = 0
        vDB5krt = 0
        vDB5krf = 0
        vDB6krn = 0
        vDB6kry = 0
        vDB6krt = 0
        vDB6krf = 0
        ' The punt return counters prn, pry, prt and prf cover the same 23 slots in the same
        ' order.
        vRB1prn = 0
        vRB1pry = 0
        vRB1prt = 0
        vRB1prf = 0
        vRB2prn = 0
        vRB2pry = 0
        vRB2prt = 0
        vRB2prf = 0
        vRB3prn = 0
        vRB3pry = 0
        vRB3prt = 0
        vRB3prf = 0
        vRB4prn = 0
        vRB4pry = 0
        vRB4prt = 0
        vRB4prf = 0
        vRB5prn = 0
        vRB5pry = 0
        vRB5prt = 0
        vRB5prf = 0
        vKR1prn = 0
        vKR1pry = 0
        vKR1prt = 0
        vKR1prf = 0
        vKR2prn = 0
        vKR2pry = 0
        vKR2prt = 0
        vKR2prf = 0
        vKR3prn = 0
        vKR3pry = 0
        vKR3prt = 0
        vKR3prf = 0
        vKR4prn = 0
        vKR4pry = 0
        vKR4prt = 0
        vKR4prf = 0
        vWR1prn = 0
        vWR1pry = 0
        vWR1prt = 0
        vWR1prf = 0
        vWR2prn = 0
        vWR2pry = 0
        vWR2prt = 0
        vWR2prf = 0
        vWR3prn = 0
        vWR3pry = 0
        vWR3prt = 0
        vWR3prf = 0
        vWR4prn = 0
        vWR4pry = 0
        vWR4prt = 0
        vWR4prf = 0
        vWR5prn = 0
        vWR5pry = 0
        vWR5prt = 0
        vWR5prf = 0
        vWR6prn = 0
        vWR6pry = 0
        vWR6prt = 0
        vWR6prf = 0
        vWR7prn = 0
        vWR7pry = 0
        vWR7prt = 0
        vWR7prf = 0
        vWR8prn = 0
        vWR8pry = 0
        vWR8prt = 0
        vWR8prf = 0
        vDB1prn = 0
        vDB1pry = 0
        vDB1prt = 0
        vDB1prf = 0
        vDB2prn = 0
        vDB2pry = 0
        vDB2prt = 0
        vDB2prf = 0
        vDB3prn = 0
        vDB3pry = 0
        vDB3prt = 0
        vDB3prf = 0
        vDB4prn = 0
        vDB4pry = 0
        vDB4prt = 0
        vDB4prf = 0
        vDB5prn = 0
        vDB5pry = 0
        vDB5prt = 0
        vDB5prf = 0
        vDB6prn = 0
        vDB6pry = 0
        vDB6prt = 0
        vDB6prf = 0
        ' From here on, the home side repeats every visitor stat reset in the same order. A new
        ' visitor counter needs a home twin in this block.
        hQB1pc = 0
        hQB2pc = 0
        hQB3pc = 0
        hQB4pc = 0
        hQB1pa = 0
        hQB2pa = 0
        hQB3pa = 0
        hQB4pa = 0
        hQB1py = 0
        hQB2py = 0
        hQB3py = 0
        hQB4py = 0
        hQB1pt = 0
        hQB2pt = 0
        hQB3pt = 0
        hQB4pt = 0
        hQB1pi = 0
        hQB2pi = 0
        hQB3pi = 0
        hQB4pi = 0
        hRb1pc = 0
        hRb2pc = 0
        hRb3pc = 0
        hRb4pc = 0
        hRb5pc = 0
        hRB1pa = 0
        hRB2pa = 0
        hRB3pa = 0
        hRB4pa = 0
        hRB5pa = 0
        hRB1py = 0
        hRB2py = 0
        hRB3py = 0
        hRB4py = 0
        hRB5py = 0
        hRB1pt = 0
        hRB2pt = 0
        hRB3pt = 0
        hRB4pt = 0
        hRB5pt = 0
        hRB1pi = 0
        hRB2pi = 0
        hRB3pi = 0
        hRB4pi = 0
        hRB5pi = 0
        hWR1pc = 0
        hWR2pc = 0
        hWR3pc = 0
        hWR4pc = 0
        hWR5pc = 0
        hWR6pc = 0
        hWR7pc = 0
        hWR8pc = 0
        hWR1pa = 0
        hWR2pa = 0
        hWR3pa = 0
        hWR4pa = 0
        hWR5pa = 0
        hWR6pa = 0
        hWR7pa = 0
        hWR8pa = 0
        hWR1py = 0
        hWR2py = 0
        hWR3py = 0
        hWR4py = 0
        hWR5py = 0
        hWR6py = 0
        hWR7py = 0
        hWR8py = 0
        hWR1pt = 0
        hWR2pt = 0
        hWR3pt = 0
        hWR4pt = 0
        hWR5pt = 0
        hWR6pt = 0
        hWR7pt = 0
        hWR8pt = 0
        hWR1pi = 0
        hWR2pi = 0
        hWR3pi = 0
        hWR4pi = 0
        hWR5pi = 0
        hWR6pi = 0
        hWR7pi = 0
        hWR8pi = 0
        hK1pc = 0
        hK2pc = 0
        hK3pc = 0
        hK4pc = 0
        hK5pc = 0
        hK1pa = 0
        hK2pa = 0
        hK3pa = 0
        hK4pa = 0
        hK5pa = 0
        hK1py = 0
        hK2py = 0
        hK3py = 0
        hK4py = 0
        hK5py = 0
        hK1pt = 0
        hK2pt = 0
        hK3pt = 0
        hK4pt = 0
        hK5pt = 0
        hK1pi = 0
        hK2pi = 0
        hK3pi = 0
        hK4pi = 0
        hK5pi = 0
        hRb1c = 0
        hRb2c = 0
        hRb3c = 0
        hRb4c = 0
        hRb5c = 0
        hRb1cy = 0
        hRb2cy = 0
        hRb3cy = 0
        hRb4cy = 0
        hRb5cy = 0
        hRb1ct = 0
        hRb2ct = 0
        hRb3ct = 0
        hRb4ct = 0
        hRb5ct = 0
        hRb1cf = 0
        hRb2cf = 0
        hRb3cf = 0
        hRb4cf = 0
        hRb5cf = 0
        hRB1r = 0
        hRB2r = 0
        hRB3r = 0
        hRB4r = 0
        hRB5r = 0
        hRB1ry = 0
        hRB2ry = 0
        hRB3ry = 0
        hRB4ry = 0
        hRB5ry = 0
        hRB1rt = 0
        hRB2rt = 0
        hRB3rt = 0
        hRB4rt = 0
        hRB5rt = 0
        hRB1rf = 0
        hRB2rf = 0
        hRB3rf = 0
        hRB4rf = 0
        hRB5rf = 0
        hWR1c = 0
        hWR2c = 0
        hWR3c = 0
        hWR4c = 0
        hWR5c = 0
        hWR6c = 0
        hWR7c = 0
        hWR8c = 0
        hWR1cy = 0
        hWR2cy = 0
        hWR3cy = 0
        hWR4cy = 0
        hWR5cy = 0
        hWR6cy = 0
        hWR7cy = 0
        hWR8cy = 0
        hWR1ct = 0
        hWR2ct = 0
        hWR3ct = 0
        hWR4ct = 0
        hWR5ct = 0
        hWR6ct = 0
        hWR7ct = 0
        hWR8ct = 0
        hWR1cf = 0
        hWR2cf = 0
        hWR3cf = 0
        hWR4cf = 0
        hWR5cf = 0
        hWR6cf = 0
        hWR7cf = 0
        hWR8cf = 0
        hWR1r = 0
        hWR2r = 0
        hWR3r = 0
        hWR4r = 0
        hWR5r = 0
        hWR6r = 0
        hWR7r = 0
        hWR8r = 0
        hWR1ry = 0
        hWR2ry = 0
        hWR3ry = 0
        hWR4ry = 0
        hWR5ry = 0
        hWR6ry = 0
        hWR7ry = 0
        hWR8ry = 0
        hWR1rt = 0
        hWR2rt = 0
        hWR3rt = 0
        hWR4rt = 0
        hWR5rt = 0
        hWR6rt = 0
        hWR7rt = 0
        hWR8rt = 0
        hWR1rf = 0
        hWR2rf = 0
        hWR3rf = 0
        hWR4rf = 0
        hWR5rf = 0
        hWR6rf = 0
        hWR7rf = 0
        hWR8rf = 0
        hK1shortatt = 0
        hK2shortatt = 0
        hK3shortatt = 0
        hK4shortatt = 0
        hK5shortatt = 0
        hK1midatt = 0
        hK2midatt = 0
        hK3midatt = 0
        hK4midatt = 0
        hK5midatt = 0
        hK1longatt = 0
        hK2longatt = 0
        hK3longatt = 0
        hK4longatt = 0
        hK5longatt = 0
        hK1shortmade = 0
        hK2shortmade = 0
        hK3shortmade = 0
        hK4shortmade = 0
        hK5shortmade = 0
        hK1midmade = 0
        hK2midmade = 0
        hK3midmade = 0
        hK4midmade = 0
        hK5midmade = 0
        hK1longmade = 0
        hK2longmade = 0
        hK3longmade = 0
        hK4longmade = 0
        hK5longmade = 0
        hK1Plong = 0
        hK2Plong = 0
        hK3Plong = 0
        hK4Plong = 0
        hK5Plong = 0
        hK1punty = 0
        hK2punty = 0
        hK3punty = 0
        hK4punty = 0
        hK5punty = 0
        hK1Pavg = 0
        hK2Pavg = 0
        hK3Pavg = 0
        hK4Pavg = 0
        hK5Pavg = 0
        hK1KO = 0
        hK2KO = 0
        hK3KO = 0
        hK4KO = 0
        hK5KO = 0
        hK1TB = 0
        hK2TB = 0
        hK3TB = 0
        hK4TB = 0
        hK5TB = 0
        hDB1i = 0
        hDB1s = 0
        hDB1tfl = 0
        hDB1td = 0
        hDB1tk = 0
        hDB2i = 0
        hDB2s = 0
        hDB2tfl = 0
        hDB2td = 0
        hDB2tk = 0
        hDB3i = 0
        hDB3s = 0
        hDB3tfl = 0
        hDB3td = 0
        hDB3tk = 0
        hDB4i = 0
        hDB4s = 0
        hDB4tfl = 0
        hDB4td = 0
        hDB4tk = 0
        hDB5i = 0
        hDB5s = 0
        hDB5tfl = 0
        hDB5td = 0
        hDB5tk = 0
        hDB6i = 0
        hDB6s = 0
        hDB6tfl = 0
        hDB6td = 0
        hDB6tk = 0
        hLB1i = 0
        hLB1s = 0
        hLB1tfl = 0
        hLB1td = 0
        hLB1tk = 0
        hLB2i = 0
        hLB2s = 0
        hLB2tfl = 0
        hLB2td = 0
        hLB2tk = 0
        hLB3i = 0
        hLB3s = 0
        hLB3tfl = 0
        hLB3td = 0
        hLB3tk = 0
        hLB4i = 0
        hLB4s = 0
        hLB4tfl = 0
        hLB4td = 0
        hLB4tk = 0
        hLB5i = 0
        hLB5s = 0
        hLB5tfl = 0
        hLB5td = 0
        hLB5tk = 0
        hLB6i = 0
        hLB6s = 0
        hLB6tfl = 0
        hLB6td = 0
        hLB6tk = 0
        hDL1i = 0
        hDL1s = 0
        hDL1tfl = 0
        hDL1td = 0
        hDL1tk = 0
        hDL2i = 0
        hDL2s = 0
        hDL2tfl = 0
        hDL2td = 0
        hDL2tk = 0
        hDL3i = 0
        hDL3s = 0
        hDL3tfl = 0
        hDL3td = 0
        hDL3tk = 0
        hDL4i = 0
        hDL4s = 0
        hDL4tfl = 0
        hDL4td = 0
        hDL4tk = 0
        hDL5i = 0
        hDL5s = 0
        hDL5tfl = 0
        hDL5td = 0
        hDL5tk = 0
        hDL6i = 0
        hDL6s = 0
        hDL6tfl = 0
        hDL6td = 0
        hDL6tk = 0
        hRB1krn = 0
        hRB1kry = 0
        hRB1krt = 0
        hRB1krf = 0
        hRB2krn = 0
        hRB2kry = 0
        hRB2krt = 0
        hRB2krf = 0
        hRB3krn = 0
        hRB3kry = 0
        hRB3krt = 0
        hRB3krf = 0
        hRB4krn = 0
        hRB4kry = 0
        hRB4krt = 0
        hRB4krf = 0
        hRB5krn = 0
        hRB5kry = 0
        hRB5krt = 0
        hRB5krf = 0
        hKR1krn = 0
        hKR1kry = 0
        hKR1krt = 0
        hKR1krf = 0
        hKR2krn = 0
        hKR2kry = 0
        hKR2krt = 0
        hKR2krf = 0
        hKR3krn = 0
        hKR3kry = 0
        hKR3krt = 0
        hKR3krf = 0
        hKR4krn = 0
        hKR4kry = 0
        hKR4krt = 0
        hKR4krf = 0
        hWR1krn = 0
        hWR1kry = 0
        hWR1krt = 0
        hWR1krf = 0
        hWR2krn = 0
        hWR2kry = 0
        hWR2krt = 0
        hWR2krf = 0
        hWR3krn = 0
        hWR3kry = 0
        hWR3krt = 0
        hWR3krf = 0
        hWR4krn = 0
        hWR4kry = 0
        hWR4krt = 0
        hWR4krf = 0
        hWR5krn = 0
        hWR5kry = 0
        hWR5krt = 0
        hWR5krf = 0
        hWR6krn = 0
        hWR6kry = 0
        hWR6krt = 0
        hWR6krf = 0
        hWR7krn = 0
        hWR7kry = 0
        hWR7krt = 0
        hWR7krf = 0
        hWR8krn = 0
        hWR8kry = 0
        hWR8krt = 0
        hWR8krf = 0
        hDB1krn = 0
        hDB1kry = 0
        hDB1krt = 0
        hDB1krf = 0
        hDB2krn = 0
        hDB2kry = 0
        hDB2krt = 0
        hDB2krf = 0
        hDB3krn = 0
        hDB3kry = 0
        hDB3krt = 0
        hDB3krf = 0
        hDB4krn = 0
        hDB4kry = 0
        hDB4krt = 0
        hDB4krf = 0
        hDB5krn = 0
        hDB5kry = 0
        hDB5krt = 0
        hDB5krf = 0
        hDB6krn = 0
        hDB6kry = 0
        hDB6krt = 0
        hDB6krf = 0
        hRB1prn = 0
        hRB1pry = 0
        hRB1prt = 0
        hRB1prf = 0
        hRB2prn = 0
        hRB2pry = 0
        hRB2prt = 0
        hRB2prf = 0
        hRB3prn = 0
        hRB3pry = 0
        hRB3prt = 0
        hRB3prf = 0
        hRB4prn = 0
        hRB4pry = 0
        hRB4prt = 0
        hRB4prf = 0
        hRB5prn = 0
        hRB5pry = 0
        hRB5prt = 0
        hRB5prf = 0
        hKR1prn = 0
        hKR1pry = 0
        hKR1prt = 0
        hKR1prf = 0
        hKR2prn = 0
        hKR2pry = 0
        hKR2prt = 0
        hKR2prf = 0
        hKR3prn = 0
        hKR3pry = 0
        hKR3prt = 0
        hKR3prf = 0
        hKR4prn = 0
        hKR4pry = 0
        hKR4prt = 0
        hKR4prf = 0
        hWR1prn = 0
        hWR1pry = 0
        hWR1prt = 0
        hWR1prf = 0
        hWR2prn = 0
        hWR2pry = 0
        hWR2prt = 0
        hWR2prf = 0
        hWR3prn = 0
        hWR3pry = 0
        hWR3prt = 0
        hWR3prf = 0
        hWR4prn = 0
        hWR4pry = 0
        hWR4prt = 0
        hWR4prf = 0
        hWR5prn = 0
        hWR5pry = 0
        hWR5prt = 0
        hWR5prf = 0
        hWR6prn = 0
        hWR6pry = 0
        hWR6prt = 0
        hWR6prf = 0
        hWR7prn = 0
        hWR7pry = 0
        hWR7prt = 0
        hWR7prf = 0
        hWR8prn = 0
        hWR8pry = 0
        hWR8prt = 0
        hWR8prf = 0
        hDB1prn = 0
        hDB1pry = 0
        hDB1prt = 0
        hDB1prf = 0
        hDB2prn = 0
        hDB2pry = 0
        hDB2prt = 0
        hDB2prf = 0
        hDB3prn = 0
        hDB3pry = 0
        hDB3prt = 0
        hDB3prf = 0
        hDB4prn = 0
        hDB4pry = 0
        hDB4prt = 0
        hDB4prf = 0
        hDB5prn = 0
        hDB5pry = 0
        hDB5prt = 0
        hDB5prf = 0
        hDB6prn = 0
        hDB6pry = 0
        hDB6prt = 0
        hDB6prf = 0

        ' The first down-and-distance value is shown in the distance box a few lines below.
        Distance = 10


        ' speed is a different variable from speeed, which set Timer3.Interval near the start. The
        ' 0.8 is stored here and not read again in this method.
        speed = 0.8
        ' Only entries 29 to 405 are copied, and only when IsNumeric accepts the text. A
        ' non-numeric or empty entry leaves the matching vinitial/hinitial slot with whatever
        ' value it already held, so those slots are not reset to zero. CInt rounds halves to even:
        ' "12.5" becomes 12 and "13.5" becomes 14. Text that IsNumeric accepts but that exceeds
        ' the Integer range, such as "3000000000", makes CInt throw OverflowException.
        For location As Integer = 29 To 405
            ' This copy runs before the empty-entry defaults near the end of this method, so
            ' entries 224 to 265 are copied again once those defaults are written.
            If IsNumeric(vraw(location)) Then vinitial(location) = CInt(vraw(location))
            ' Visitor and home entries are copied in the same pass. If CInt throws on either side,
            ' the loop stops at that entry, and later entries on both sides stay uncopied.
            If IsNumeric(hraw(location)) Then hinitial(location) = CInt(hraw(location))
        Next
        ' Both scores are zeroed before the weather and grid setup and shown in the score boxes
        ' later in the load.
        hscore = 0
        vscore = 0
        ' This is the default background. It stays only when weathernumber matches none of the
        ' cases below, and in that event kickweather also keeps whatever value it had before.
        Me.BackgroundImage = My.Resources.nSB
        ' The weather picture comes from TeamSelect, while the tooltip, background and kickweather
        ' below come from weathernumber. The two sources must describe the same weather.
        weatherbox1.Image = TeamSelect.weatherbox1.Image
        ' Sign matters only for 0, -1 and 1, which give Dome, Clear and Sunny. From 2 to 7 a value
        ' and its negative give the same tooltip, background and kick weather.
        Select Case weathernumber
            Case 0
                ToolTip1.SetToolTip(weatherbox1, "Dome")
                Me.BackgroundImage = My.Resources.nSB
                kickweather = "Dome"
            Case -1
                ToolTip1.SetToolTip(weatherbox1, "Clear")
                Me.BackgroundImage = My.Resources.nSB
                kickweather = "Clear"
            Case 1
                ToolTip1.SetToolTip(weatherbox1, "Sunny")
                Me.BackgroundImage = My.Resources.nSB
                kickweather = "Sunny"
            Case -2
                ToolTip1.SetToolTip(weatherbox1, "Partly Cloudy")
                Me.BackgroundImage = My.Resources.nSB
                kickweather = "Partly Cloudy"
            Case 2
                ToolTip1.SetToolTip(weatherbox1, "Partly Cloudy")
                Me.BackgroundImage = My.Resources.nSB
                kickweather = "Partly Cloudy"
            Case -3
                ToolTip1.SetToolTip(weatherbox1, "Cloudy")
                Me.BackgroundImage = My.Resources.nSB
                kickweather = "Cloudy"
            Case 3
                ToolTip1.SetToolTip(weatherbox1, "Cloudy")
                Me.BackgroundImage = My.Resources.nSB
                kickweather = "Cloudy"
            ' Only magnitudes 4 to 7 change the background. The rain cases use the rain images and
            ' the snow cases the snow images. Magnitudes 0 to 3 use nSB, the same image as the
            ' default set above.
            Case -4
                ToolTip1.SetToolTip(weatherbox1, "Light Rain")
                Me.BackgroundImage = My.Resources.lightrainSB
                kickweather = "Light Rain"
            Case 4
                ToolTip1.SetToolTip(weatherbox1, "Light Rain")
                Me.BackgroundImage = My.Resources.lightrainSB
                kickweather = "Light Rain"
            Case -5
                ToolTip1.SetToolTip(weatherbox1, "Light Snow")
                Me.BackgroundImage = My.Resources.lightsnowSB
                kickweather = "Light Snow"
            Case 5
                ToolTip1.SetToolTip(weatherbox1, "Light Snow")
                Me.BackgroundImage = My.Resources.lightsnowSB
                kickweather = "Light Snow"
            Case -6
                ToolTip1.SetToolTip(weatherbox1, "Heavy Rain")
                Me.BackgroundImage = My.Resources.heavyrainSB
                kickweather = "Heavy Rain"
            Case 6
                ToolTip1.SetToolTip(weatherbox1, "Heavy Rain")
                Me.BackgroundImage = My.Resources.heavyrainSB
                kickweather = "Heavy Rain"
            Case -7
                ToolTip1.SetToolTip(weatherbox1, "Heavy Snow")
                Me.BackgroundImage = My.Resources.heavysnowSB
                kickweather = "Heavy Snow"
            Case 7
                ToolTip1.SetToolTip(weatherbox1, "Heavy Snow")
                Me.BackgroundImage = My.Resources.heavysnowSB
                kickweather = "Heavy Snow"
        End Select
        ' Example: a temperature of 45 is shown as "45°".
        tempdisplay1.Text = temperature.ToString + "°"
        ' The kicking temperature is the raw temperature, while the label shows it with a degree
        ' sign.
        kicktemp = temperature
        ' Both play-type lists need at least one item, or setting SelectedIndex to 0 throws.
        Passtype.SelectedIndex = 0
        ' When both teams share the same name, three entries per side are rewritten so the two can
        ' be told apart. Entries 0 and 465 get " (H)" or " (V)" appended. Entry 27 becomes the
        ' side letter plus its first three characters, for example "ABCD" becomes "HABC".
        ' Substring(0, 3) throws ArgumentOutOfRangeException when entry 27 is shorter than three
        ' characters. After the rewrite the names differ, so a second load does not append the
        ' suffix twice.
        If hraw(0) = vraw(0) Then
            hraw(0) = hraw(0) + " (H)"
            vraw(0) = vraw(0) + " (V)"
            hraw(27) = "H" + hraw(27).Substring(0, 3)
            vraw(27) = "V" + vraw(27).Substring(0, 3)
            hraw(465) = hraw(465) + " (H)"
            vraw(465) = vraw(465) + " (V)"
        Else

        End If
        ' This list likewise needs at least one item for index 0.
        Runtype.SelectedIndex = 0
        ' Assigning the number to Text converts it implicitly, so the box shows "10".
        Distancesb.Text = Distance
        Summary.TabStop = False
        Gamesummary.TabStop = False
        ' Taking the tab controls and summary boxes out of the tab order keeps keyboard focus on
        ' the play controls.
        TabControl1.TabStop = False
        TabControl2.TabStop = False
        TabControl3.TabStop = False

        ' Label3 feeds the visitor title and Label4 the home title, including their colours. The
        ' stadium labels below reuse the home title colours.
        Vnametitle.Text = TeamSelect.Label3.Text
        Vnametitle.BackColor = TeamSelect.Label3.BackColor
        Vnametitle.ForeColor = TeamSelect.Label3.ForeColor
        Hnametitle.Text = TeamSelect.Label4.Text
        Hnametitle.BackColor = TeamSelect.Label4.BackColor
        Hnametitle.ForeColor = TeamSelect.Label4.ForeColor


        ' Names longer than 25 characters drop to a 10-point font. Shorter names keep whatever
        ' font the label already has, because nothing here restores it.
        If Vnametitle.Text.Length > 25 Then Vnametitle.Font = New Font("Microsoft Sans Serif", 10)
        If Hnametitle.Text.Length > 25 Then Hnametitle.Font = New Font("Microsoft Sans Serif", 10)


        ' Each side's colour scheme comes from its pdSTAR label on TeamSelect: the background and
        ' text colour are taken together.
        vcoachbox.BackColor = TeamSelect.vpdSTAR.BackColor
        vcoachbox.ForeColor = TeamSelect.vpdSTAR.ForeColor
        hcoachbox.BackColor = TeamSelect.hpdSTAR.BackColor
        hcoachbox.ForeColor = TeamSelect.hpdSTAR.ForeColor
        ' The offense boxes, the star labels and all grid name columns copy their colours from the
        ' coach boxes. The coach boxes must therefore be coloured first, and any change to the
        ' source colour belongs on the two lines above.
        voffensebox.BackColor = vcoachbox.BackColor
        voffensebox.ForeColor = vcoachbox.ForeColor
        hoffensebox.BackColor = hcoachbox.BackColor
        hoffensebox.ForeColor = hcoachbox.ForeColor

        ' The four STAR labels on each side take that side's coach-box colours. All visitor labels
        ' match vcoachbox and all home labels match hcoachbox.
        vrdSTAR.ForeColor = vcoachbox.ForeColor
        vrdSTAR.BackColor = vcoachbox.BackColor
        vpdSTAR.ForeColor = vcoachbox.ForeColor
        vpdSTAR.BackColor = vcoachbox.BackColor
        vroSTAR.ForeColor = vcoachbox.ForeColor
        vroSTAR.BackColor = vcoachbox.BackColor
        vpoSTAR.ForeColor = vcoachbox.ForeColor
        vpoSTAR.BackColor = vcoachbox.BackColor
        hrdSTAR.ForeColor = hcoachbox.ForeColor
        hrdSTAR.BackColor = hcoachbox.BackColor
        hpdSTAR.ForeColor = hcoachbox.ForeColor
        hpdSTAR.BackColor = hcoachbox.BackColor
        hroSTAR.ForeColor = hcoachbox.ForeColor
        hroSTAR.BackColor = hcoachbox.BackColor
        hpoSTAR.ForeColor = hcoachbox.ForeColor
        hpoSTAR.BackColor = hcoachbox.BackColor
        ' The label texts are copied from TeamSelect only after their colours are set. These
        ' copies do not depend on any value computed in this method.
        vpoSTAR.Text = TeamSelect.vpoSTAR.Text
        vpdSTAR.Text = TeamSelect.vpdSTAR.Text
        vroSTAR.Text = TeamSelect.vroSTAR.Text
        vrdSTAR.Text = TeamSelect.vrdSTAR.Text
        hpoSTAR.Text = TeamSelect.hpoSTAR.Text
        hpdSTAR.Text = TeamSelect.hpdSTAR.Text
        hroSTAR.Text = TeamSelect.hroSTAR.Text
        hrdSTAR.Text = TeamSelect.hrdSTAR.Text
        ' This reads entry 27 after the name-clash rewrite above, so the coach box shows the
        ' letter-prefixed form when the names match. Moving this line above that block would
        ' change the text.
        vcoachbox.Text = vraw(27) + " Coach " + vraw(406)
        hcoachbox.Text = hraw(27) + " Coach " + hraw(406)

        ' The offense boxes show the guide strings copied from TeamSelect at the start of the
        ' load.
        voffensebox.Text = voffenseguide
        hoffensebox.Text = hoffenseguide

        ' Fixed 15-pixel rows with user resizing off keep every row of the stat table the same
        ' height. The KR, PR, punt, kicker and specialist grids use 20 pixels.
        vRBData.AllowUserToResizeRows = False
        vRBData.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
        ' RowTemplate.Height applies only to rows created after it is set, so it is set before the
        ' Rows.Add calls. Otherwise the added rows would keep the old height.
        vRBData.RowTemplate.Height = 15
        ' The name column's selection colours equal its normal colours, so selecting a row does
        ' not recolour the name cell.
        vRBData.Columns(0).DefaultCellStyle.BackColor = vcoachbox.BackColor
        vRBData.Columns(0).DefaultCellStyle.ForeColor = vcoachbox.ForeColor
        vRBData.Columns(0).DefaultCellStyle.SelectionBackColor = vcoachbox.BackColor
        vRBData.Columns(0).DefaultCellStyle.SelectionForeColor = vcoachbox.ForeColor
        ' The array is typed String(), so Convert.ToInt32(0) is stored as the text "0". The loop
        ' after the rows are added replaces column 1 in every row with a real Integer 0, matching
        ' the column's Integer ValueType. This keeps numeric handling in that column consistent.
        Dim rowvals As String() = {"", Convert.ToInt32(0), "", "", ""}
        vRBData.Columns(1).ValueType = GetType(Integer)
        ' Column 1 text is black whatever the coach colours are, because only column 0 takes those
        ' colours.
        vRBData.Columns(1).DefaultCellStyle.ForeColor = Color.Black
        ' Rows are appended, not cleared, so this grid must be empty when the load starts. The RB
        ' grids get 17 rows.
        vRBData.Rows.Add(rowvals)
        ' Passing the String() to the Object() parameter array of Rows.Add hands over the array
        ' itself. Each element therefore fills one cell, five per row here.
        vRBData.Rows.Add(rowvals)
        vRBData.Rows.Add(rowvals)
        vRBData.Rows.Add(rowvals)
        vRBData.Rows.Add(rowvals)
        vRBData.Rows.Add(rowvals)
        vRBData.Rows.Add(rowvals)
        vRBData.Rows.Add(rowvals)
        vRBData.Rows.Add(rowvals)
        vRBData.Rows.Add(rowvals)
        vRBData.Rows.Add(rowvals)
        vRBData.Rows.Add(rowvals)
        vRBData.Rows.Add(rowvals)
        vRBData.Rows.Add(rowvals)
        vRBData.Rows.Add(rowvals)
        vRBData.Rows.Add(rowvals)
        vRBData.Rows.Add(rowvals)
        ' The count is taken after all rows are added, so the loop covers every row, including any
        ' extra row the grid itself contributes.
        Dim vRBcount As Integer = vRBData.Rows.Count - 1
        For I = 0 To vRBcount
            vRBData.Item(1, I).Value = Convert.ToInt32(0)
        Next

        ' The home RB grid is set up exactly like the visitor one, with the home coach colours and
        ' the same 17 rows built from the same rowvals array.
        hRBdata.AllowUserToResizeRows = False
        hRBdata.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
        hRBdata.RowTemplate.Height = 15
        hRBdata.Columns(0).DefaultCellStyle.BackColor = hcoachbox.BackColor
        hRBdata.Columns(0).DefaultCellStyle.ForeColor = hcoachbox.ForeColor
        hRBdata.Columns(0).DefaultCellStyle.SelectionBackColor = hcoachbox.BackColor
        hRBdata.Columns(0).DefaultCellStyle.SelectionForeColor = hcoachbox.ForeColor
        hRBdata.Columns(1).ValueType = GetType(Integer)
        hRBdata.Columns(1).DefaultCellStyle.ForeColor = Color.Black
        hRBdata.Rows.Add(rowvals)
        hRBdata.Rows.Add(rowvals)
        hRBdata.Rows.Add(rowvals)
        hRBdata.Rows.Add(rowvals)
        hRBdata.Rows.Add(rowvals)
        hRBdata.Rows.Add(rowvals)
        hRBdata.Rows.Add(rowvals)
        hRBdata.Rows.Add(rowvals)
        hRBdata.Rows.Add(rowvals)
        hRBdata.Rows.Add(rowvals)
        hRBdata.Rows.Add(rowvals)
        hRBdata.Rows.Add(rowvals)
        hRBdata.Rows.Add(rowvals)
        hRBdata.Rows.Add(rowvals)
        hRBdata.Rows.Add(rowvals)
        hRBdata.Rows.Add(rowvals)
        hRBdata.Rows.Add(rowvals)
        ' Rows.Count - 1 is the last row index. With exactly 17 rows it is 16, so the loop visits
        ' indexes 0 to 16.
        Dim hRBcount As Integer = hRBdata.Rows.Count - 1
        For I = 0 To hRBcount
            hRBdata.Item(1, I).Value = Convert.ToInt32(0)
        Next

        ' The home WR grid gets 14 rows, three fewer than the RB grids, and its column 1 is again
        ' typed as Integer.
        hWRData.AllowUserToResizeRows = False
        hWRData.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
        hWRData.RowTemplate.Height = 15
        hWRData.Columns(0).DefaultCellStyle.BackColor = hcoachbox.BackColor
        hWRData.Columns(0).DefaultCellStyle.ForeColor = hcoachbox.ForeColor
        hWRData.Columns(0).DefaultCellStyle.SelectionBackColor = hcoachbox.BackColor
        hWRData.Columns(0).DefaultCellStyle.SelectionForeColor = hcoachbox.ForeColor
        hWRData.Columns(1).ValueType = GetType(Integer)
        hWRData.Columns(1).DefaultCellStyle.ForeColor = Color.Black
        hWRData.Rows.Add(rowvals)
        hWRData.Rows.Add(rowvals)
        hWRData.Rows.Add(rowvals)
        hWRData.Rows.Add(rowvals)
        hWRData.Rows.Add(rowvals)
        hWRData.Rows.Add(rowvals)
        hWRData.Rows.Add(rowvals)
        hWRData.Rows.Add(rowvals)
        hWRData.Rows.Add(rowvals)
        hWRData.Rows.Add(rowvals)
        hWRData.Rows.Add(rowvals)
        hWRData.Rows.Add(rowvals)
        hWRData.Rows.Add(rowvals)
        hWRData.Rows.Add(rowvals)
        Dim hWRcount As Integer = hWRData.Rows.Count - 1
        For I = 0 To hWRcount
            hWRData.Item(1, I).Value = Convert.ToInt32(0)
        Next

        ' The visitor WR grid mirrors the home one, with 14 rows and visitor colours.
        vWRdata.AllowUserToResizeRows = False
        vWRdata.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
        vWRdata.RowTemplate.Height = 15
        vWRdata.Columns(0).DefaultCellStyle.BackColor = vcoachbox.BackColor
        vWRdata.Columns(0).DefaultCellStyle.ForeColor = vcoachbox.ForeColor
        vWRdata.Columns(0).DefaultCellStyle.SelectionBackColor = vcoachbox.BackColor
        vWRdata.Columns(0).DefaultCellStyle.SelectionForeColor = vcoachbox.ForeColor
        vWRdata.Columns(1).ValueType = GetType(Integer)
        vWRdata.Columns(1).DefaultCellStyle.ForeColor = Color.Black
        vWRdata.Rows.Add(rowvals)
        vWRdata.Rows.Add(rowvals)
        vWRdata.Rows.Add(rowvals)
        vWRdata.Rows.Add(rowvals)
        vWRdata.Rows.Add(rowvals)
        vWRdata.Rows.Add(rowvals)
        vWRdata.Rows.Add(rowvals)
        vWRdata.Rows.Add(rowvals)
        vWRdata.Rows.Add(rowvals)
        vWRdata.Rows.Add(rowvals)
        vWRdata.Rows.Add(rowvals)
        vWRdata.Rows.Add(rowvals)
        vWRdata.Rows.Add(rowvals)
        vWRdata.Rows.Add(rowvals)
        Dim vWRcount As Integer = vWRdata.Rows.Count - 1
        For I = 0 To vWRcount
            vWRdata.Item(1, I).Value = Convert.ToInt32(0)
        Next

        ' These are this form's own grids. vQBData here is a different control from
        ' TeamSelect.vQBData, which the injury checks read.
        vQBData.AllowUserToResizeRows = False
        vQBData.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
        vQBData.RowTemplate.Height = 15
        vQBData.Columns(0).DefaultCellStyle.BackColor = vcoachbox.BackColor
        vQBData.Columns(0).DefaultCellStyle.ForeColor = vcoachbox.ForeColor
        vQBData.Columns(0).DefaultCellStyle.SelectionBackColor = vcoachbox.BackColor
        vQBData.Columns(0).DefaultCellStyle.SelectionForeColor = vcoachbox.ForeColor
        ' QB rows have six cells, with the numeric value in column 2, so the Integer fix-up loop
        ' below targets column 2 rather than column 1.
        rowvals = {"", "", Convert.ToInt32(0), "", "", ""}
        ' On the QB grids, the black-text rule and the Integer type apply to column 2, because
        ' that column holds the number.
        vQBData.Columns(2).DefaultCellStyle.ForeColor = Color.Black
        vQBData.Columns(2).ValueType = GetType(Integer)
        vQBData.Rows.Add(rowvals)
        vQBData.Rows.Add(rowvals)
        vQBData.Rows.Add(rowvals)
        vQBData.Rows.Add(rowvals)
        vQBData.Rows.Add(rowvals)
        vQBData.Rows.Add(rowvals)
        vQBData.Rows.Add(rowvals)
        vQBData.Rows.Add(rowvals)
        vQBData.Rows.Add(rowvals)
        vQBData.Rows.Add(rowvals)
        vQBData.Rows.Add(rowvals)
        vQBData.Rows.Add(rowvals)
        vQBData.Rows.Add(rowvals)
        vQBData.Rows.Add(rowvals)
        vQBData.Rows.Add(rowvals)
        vQBData.Rows.Add(rowvals)
        vQBData.Rows.Add(rowvals)
        Dim vQBcount As Integer = vQBData.Rows.Count - 1
        For I = 0 To vQBcount
            vQBData.Item(2, I).Value = Convert.ToInt32(0)
        Next

        ' The home QB grid also uses column 2 as its Integer column and reuses the six-cell array
        ' just assigned.
        hQBdata.AllowUserToResizeRows = False
        hQBdata.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
        hQBdata.RowTemplate.Height = 15
        hQBdata.Columns(0).DefaultCellStyle.BackColor = hcoachbox.BackColor
        hQBdata.Columns(0).DefaultCellStyle.ForeColor = hcoachbox.ForeColor
        hQBdata.Columns(0).DefaultCellStyle.SelectionBackColor = hcoachbox.BackColor
        hQBdata.Columns(0).DefaultCellStyle.SelectionForeColor = hcoachbox.ForeColor
        hQBdata.Columns(2).ValueType = GetType(Integer)
        hQBdata.Columns(2).DefaultCellStyle.ForeColor = Color.Black
        hQBdata.Rows.Add(rowvals)
        hQBdata.Rows.Add(rowvals)
        hQBdata.Rows.Add(rowvals)
        hQBdata.Rows.Add(rowvals)
        hQBdata.Rows.Add(rowvals)
        hQBdata.Rows.Add(rowvals)
        hQBdata.Rows.Add(rowvals)
        hQBdata.Rows.Add(rowvals)
        hQBdata.Rows.Add(rowvals)
        hQBdata.Rows.Add(rowvals)
        hQBdata.Rows.Add(rowvals)
        hQBdata.Rows.Add(rowvals)
        hQBdata.Rows.Add(rowvals)
        hQBdata.Rows.Add(rowvals)
        hQBdata.Rows.Add(rowvals)
        hQBdata.Rows.Add(rowvals)
        hQBdata.Rows.Add(rowvals)
        Dim hQBcount As Integer = hQBdata.Rows.Count - 1
        For I = 0 To hQBcount
            hQBdata.Item(2, I).Value = Convert.ToInt32(0)
        Next

        ' Defense rows put the numeric value back in column 1. The array is reassigned before both
        ' defense grids, which get 19 rows each.
        rowvals = {"", Convert.ToInt32(0), "", "", "", ""}

        vDefense.AllowUserToResizeRows = False
        vDefense.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
        vDefense.RowTemplate.Height = 15
        vDefense.Columns(0).DefaultCellStyle.BackColor = vcoachbox.BackColor
        vDefense.Columns(0).DefaultCellStyle.ForeColor = vcoachbox.ForeColor
        vDefense.Columns(0).DefaultCellStyle.SelectionBackColor = vcoachbox.BackColor
        vDefense.Columns(0).DefaultCellStyle.SelectionForeColor = vcoachbox.ForeColor
        vDefense.Columns(1).DefaultCellStyle.ForeColor = Color.Black
        vDefense.Columns(1).ValueType = GetType(Integer)
        vDefense.Rows.Add(rowvals)
        vDefense.Rows.Add(rowvals)
        vDefense.Rows.Add(rowvals)
        vDefense.Rows.Add(rowvals)
        vDefense.Rows.Add(rowvals)
        vDefense.Rows.Add(rowvals)
        vDefense.Rows.Add(rowvals)
        vDefense.Rows.Add(rowvals)
        vDefense.Rows.Add(rowvals)
        vDefense.Rows.Add(rowvals)
        vDefense.Rows.Add(rowvals)
        vDefense.Rows.Add(rowvals)
        vDefense.Rows.Add(rowvals)
        vDefense.Rows.Add(rowvals)
        vDefense.Rows.Add(rowvals)
        vDefense.Rows.Add(rowvals)
        vDefense.Rows.Add(rowvals)
        vDefense.Rows.Add(rowvals)
        vDefense.Rows.Add(rowvals)
        Dim vDEFcount As Integer = vDefense.Rows.Count - 1
        For I = 0 To vDEFcount
            vDefense.Item(1, I).Value = Convert.ToInt32(0)
        Next

        ' The home defense grid sets the same properties as the visitor one, in a slightly
        ' different order. The result is the same.
        hDefense.AllowUserToResizeRows = False
        hDefense.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
        hDefense.RowTemplate.Height = 15
        hDefense.Columns(0).DefaultCellStyle.BackColor = hcoachbox.BackColor
        hDefense.Columns(0).DefaultCellStyle.ForeColor = hcoachbox.ForeColor
        hDefense.Columns(1).DefaultCellStyle.ForeColor = Color.Black
        hDefense.Columns(0).DefaultCellStyle.SelectionBackColor = hcoachbox.BackColor
        hDefense.Columns(0).DefaultCellStyle.SelectionForeColor = hcoachbox.ForeColor
        hDefense.Columns(1).ValueType = GetType(Integer)
        hDefense.Rows.Add(rowvals)
        hDefense.Rows.Add(rowvals)
        hDefense.Rows.Add(rowvals)
        hDefense.Rows.Add(rowvals)
        hDefense.Rows.Add(rowvals)
        hDefense.Rows.Add(rowvals)
        hDefense.Rows.Add(rowvals)
        hDefense.Rows.Add(rowvals)
        hDefense.Rows.Add(rowvals)
        hDefense.Rows.Add(rowvals)
        hDefense.Rows.Add(rowvals)
        hDefense.Rows.Add(rowvals)
        hDefense.Rows.Add(rowvals)
        hDefense.Rows.Add(rowvals)
        hDefense.Rows.Add(rowvals)
        hDefense.Rows.Add(rowvals)
        hDefense.Rows.Add(rowvals)
        hDefense.Rows.Add(rowvals)
        hDefense.Rows.Add(rowvals)
        Dim hDEFcount As Integer = hDefense.Rows.Count - 1

        For I = 0 To hDEFcount
            hDefense.Item(1, I).Value = Convert.ToInt32(0)
        Next

        ' The return grids get three rows per side.
        vKRData.AllowUserToResizeRows = False
        vKRData.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
        vKRData.RowTemplate.Height = 20
        vKRData.Columns(0).DefaultCellStyle.BackColor = vcoachbox.BackColor
        vKRData.Columns(0).DefaultCellStyle.ForeColor = vcoachbox.ForeColor
        vKRData.Columns(0).DefaultCellStyle.SelectionBackColor = vcoachbox.BackColor
        vKRData.Columns(0).DefaultCellStyle.SelectionForeColor = vcoachbox.ForeColor
        ' This all-empty five-value array is reused without change for the KR, PR, punt and kicker
        ' grids further down, until it is reassigned for the specialist grids.
        rowvals = {"", "", "", "", ""}
        vKRData.Rows.Add(rowvals)
        vKRData.Rows.Add(rowvals)
        vKRData.Rows.Add(rowvals)

        ' The home KR grid gets the same three empty rows and 20-pixel height as the visitor grid.
        hKRdata.AllowUserToResizeRows = False
        hKRdata.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
        hKRdata.RowTemplate.Height = 20
        hKRdata.Columns(0).DefaultCellStyle.BackColor = hcoachbox.BackColor
        hKRdata.Columns(0).DefaultCellStyle.ForeColor = hcoachbox.ForeColor
        hKRdata.Columns(0).DefaultCellStyle.SelectionBackColor = hcoachbox.BackColor
        hKRdata.Columns(0).DefaultCellStyle.SelectionForeColor = hcoachbox.ForeColor
        hKRdata.Rows.Add(rowvals)
        hKRdata.Rows.Add(rowvals)
        hKRdata.Rows.Add(rowvals)

        ' The PR grids, visitor then home, each get three empty rows at 20 pixels, reusing the
        ' all-empty array.
        vPRdata.AllowUserToResizeRows = False
        vPRdata.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
        vPRdata.RowTemplate.Height = 20
        vPRdata.Columns(0).DefaultCellStyle.BackColor = vcoachbox.BackColor
        vPRdata.Columns(0).DefaultCellStyle.ForeColor = vcoachbox.ForeColor
        vPRdata.Columns(0).DefaultCellStyle.SelectionBackColor = vcoachbox.BackColor
        vPRdata.Columns(0).DefaultCellStyle.SelectionForeColor = vcoachbox.ForeColor
        vPRdata.Rows.Add(rowvals)
        vPRdata.Rows.Add(rowvals)
        vPRdata.Rows.Add(rowvals)

        hPRdata.AllowUserToResizeRows = False
        hPRdata.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
        hPRdata.RowTemplate.Height = 20
        hPRdata.Columns(0).DefaultCellStyle.BackColor = hcoachbox.BackColor
        hPRdata.Columns(0).DefaultCellStyle.ForeColor = hcoachbox.ForeColor
        hPRdata.Columns(0).DefaultCellStyle.SelectionBackColor = hcoachbox.BackColor
        hPRdata.Columns(0).DefaultCellStyle.SelectionForeColor = hcoachbox.ForeColor
        hPRdata.Rows.Add(rowvals)
        hPRdata.Rows.Add(rowvals)
        hPRdata.Rows.Add(rowvals)

        ' The starting coach values are captured from entry 407 on each side during load, before
        ' play can change anything.
        hinitialcoach = hraw(407)
        vinitialcoach = vraw(407)
        ' Both score boxes show the text "0" here and are written again after the coin-toss setup.
        vscoresb.Text = vscore
        hscoresb.Text = hscore
        ' The game always opens in quarter 1, first down.
        qtr = 1
        qtrsb.Text = qtr
        Down = 1
        downsb.Text = Down
        ' Distance was already set to 10 above, and this sets it again right before the
        ' down-and-distance display is refreshed. Both assignments hold the same value, so
        ' changing the start distance means changing both.
        Distance = 10
        Distancesb.Text = Distance
        ' This replaces the "50" placeholder written to the ball-on box at the start of this
        ' method with the current BallOn value.
        ballOnsb.Text = BallOn
        ' Both timeout boxes show 3, taken from vTOL and hTOL set earlier.
        vTOLsb.Text = vTOL
        hTOLsb.Text = hTOL
        ' The helmets are taken from TeamSelect's two picture boxes, PictureBox1 for the visitors
        ' and PictureBox2 for the home side.
        vhelmet.Image = TeamSelect.PictureBox1.Image
        hhelmet.Image = TeamSelect.PictureBox2.Image
        ' Only 15, 12 and 8 are recognised. Any other QLength, for example 10 or 0, starts the
        ' quarter at 5:00. Time, gameMinutes and gameSeconds must agree, so change all three
        ' together.
        If QLength = 15 Then
            Time = "15:00"
            gameMinutes = 15
            gameSeconds = 0
        ElseIf QLength = 12 Then
            Time = "12:00"
            gameMinutes = 12
            gameSeconds = 0
        ElseIf QLength = 8 Then
            Time = "8:00"
            gameMinutes = 8
            gameSeconds = 0
        Else
            Time = "5:00"
            gameMinutes = 5
            gameSeconds = 0
        End If
        ' Example: QLength 12 shows "12:00", while QLength 10 falls through to "5:00".
        Timesb.Text = Time
        ' The repaint is forced so the clock shows the new time while the load is still running.
        Timesb.Refresh()


        ' The list is cleared before it is built, so repeated loads do not stack entries. Entries
        ' 411 and 412 always go first, so SelectedIndex 0 below is always valid. Candidates sit 11
        ' slots apart, from 60 to 192. Each is added only when the slot after it holds a number
        ' and it differs from both 411 and 412. Entry 410 is placed between the fifth and sixth
        ' candidates.
        vRBComboBox1.Items.Clear()
        vRBComboBox1.Items.Add(vraw(411))
        vRBComboBox1.Items.Add(vraw(412))
        ' Each test uses And, which evaluates all three parts. Example: if entry 61 holds "7" and
        ' entry 60 differs from entries 411 and 412, entry 60 becomes the third item. With every
        ' candidate accepted the list holds 16 items, and with none it holds 3.
        If IsNumeric(vraw(61)) And vraw(60) <> vraw(411) And vraw(60) <> vraw(412) Then vRBComboBox1.Items.Add(vraw(60))
        If IsNumeric(vraw(72)) And vraw(71) <> vraw(411) And vraw(71) <> vraw(412) Then vRBComboBox1.Items.Add(vraw(71))
        If IsNumeric(vraw(83)) And vraw(82) <> vraw(411) And vraw(82) <> vraw(412) Then vRBComboBox1.Items.Add(vraw(82))
        If IsNumeric(vraw(94)) And vraw(93) <> vraw(411) And vraw(93) <> vraw(412) Then vRBComboBox1.Items.Add(vraw(93))
        If IsNumeric(vraw(105)) And vraw(104) <> vraw(411) And vraw(104) <> vraw(412) Then vRBComboBox1.Items.Add(vraw(104))
        ' Entry 410 is added with no numeric test and no comparison with entries 411 and 412.
        vRBComboBox1.Items.Add(vraw(410))
        If IsNumeric(vraw(116)) And vraw(115) <> vraw(411) And vraw(115) <> vraw(412) Then vRBComboBox1.Items.Add(vraw(115))
        If IsNumeric(vraw(127)) And vraw(126) <> vraw(411) And vraw(126) <> vraw(412) Then vRBComboBox1.Items.Add(vraw(126))
        If IsNumeric(vraw(138)) And vraw(137) <> vraw(411) And vraw(137) <> vraw(412) Then vRBComboBox1.Items.Add(vraw(137))
        If IsNumeric(vraw(149)) And vraw(148) <> vraw(411) And vraw(148) <> vraw(412) Then vRBComboBox1.Items.Add(vraw(148))
        If IsNumeric(vraw(160)) And vraw(159) <> vraw(411) And vraw(159) <> vraw(412) Then vRBComboBox1.Items.Add(vraw(159))
        If IsNumeric(vraw(171)) And vraw(170) <> vraw(411) And vraw(170) <> vraw(412) Then vRBComboBox1.Items.Add(vraw(170))
        If IsNumeric(vraw(182)) And vraw(181) <> vraw(411) And vraw(181) <> vraw(412) Then vRBComboBox1.Items.Add(vraw(181))
        If IsNumeric(vraw(193)) And vraw(192) <> vraw(411) And vraw(192) <> vraw(412) Then vRBComboBox1.Items.Add(vraw(192))
        ' Index 0 is entry 411, so that becomes the starting selection. Refresh repaints the box
        ' at once.
        vRBComboBox1.SelectedIndex = 0
        vRBComboBox1.Refresh()

        ' The home list follows the same index layout and rules as the visitor list above.
        hRBComboBox1.Items.Clear()
        hRBComboBox1.Items.Add(hraw(411))
        hRBComboBox1.Items.Add(hraw(412))
        If IsNumeric(hraw(61)) And hraw(60) <> hraw(411) And hraw(60) <> hraw(412) Then hRBComboBox1.Items.Add(hraw(60))
        If IsNumeric(hraw(72)) And hraw(71) <> hraw(411) And hraw(71) <> hraw(412) Then hRBComboBox1.Items.Add(hraw(71))
        If IsNumeric(hraw(83)) And hraw(82) <> hraw(411) And hraw(82) <> hraw(412) Then hRBComboBox1.Items.Add(hraw(82))
        If IsNumeric(hraw(94)) And hraw(93) <> hraw(411) And hraw(93) <> hraw(412) Then hRBComboBox1.Items.Add(hraw(93))
        If IsNumeric(hraw(105)) And hraw(104) <> hraw(411) And hraw(104) <> hraw(412) Then hRBComboBox1.Items.Add(hraw(104))
        hRBComboBox1.Items.Add(hraw(410))
        If IsNumeric(hraw(116)) And hraw(115) <> hraw(411) And hraw(115) <> hraw(412) Then hRBComboBox1.Items.Add(hraw(115))
        If IsNumeric(hraw(127)) And hraw(126) <> hraw(411) And hraw(126) <> hraw(412) Then hRBComboBox1.Items.Add(hraw(126))
        If IsNumeric(hraw(138)) And hraw(137) <> hraw(411) And hraw(137) <> hraw(412) Then hRBComboBox1.Items.Add(hraw(137))
        If IsNumeric(hraw(149)) And hraw(148) <> hraw(411) And hraw(148) <> hraw(412) Then hRBComboBox1.Items.Add(hraw(148))
        If IsNumeric(hraw(160)) And hraw(159) <> hraw(411) And hraw(159) <> hraw(412) Then hRBComboBox1.Items.Add(hraw(159))
        If IsNumeric(hraw(171)) And hraw(170) <> hraw(411) And hraw(170) <> hraw(412) Then hRBComboBox1.Items.Add(hraw(170))
        If IsNumeric(hraw(182)) And hraw(181) <> hraw(411) And hraw(181) <> hraw(412) Then hRBComboBox1.Items.Add(hraw(181))
        If IsNumeric(hraw(193)) And hraw(192) <> hraw(411) And hraw(192) <> hraw(412) Then hRBComboBox1.Items.Add(hraw(192))
        hRBComboBox1.SelectedIndex = 0
        hRBComboBox1.Refresh()


        ' The flag is set before Clearboxes runs, so that call sees it as True.
        initialboxload = True
        ' Clearboxes runs after the grids, scores and clock are set, and before the stadium labels
        ' and coin-toss text are written.
        Clearboxes()
        ' At a neutral site the stadium and city labels use white on black. Otherwise they take
        ' the home team's title colours set above.
        If neutralgamesite = 1 Then
            Stadiumname.ForeColor = Color.White
            Stadiumname.BackColor = Color.Black
            cityname.ForeColor = Color.White
            cityname.BackColor = Color.Black
        Else
            Stadiumname.ForeColor = Hnametitle.ForeColor
            Stadiumname.BackColor = Hnametitle.BackColor
            cityname.ForeColor = Hnametitle.ForeColor
            cityname.BackColor = Hnametitle.BackColor
        End If
        ' The attendance figures are placed into the stadium label below, after this call.
        ' Reordering the call after those lines would show stale values.
        CalcAttendance()

        ' Visitor control of offence, defence or special teams decides who calls the coin toss.
        ' With none of the three, the Heads and Tails buttons are hidden and the START GAME button
        ' is shown, as set again further down. Otherwise the buttons are shown and the message
        ' points the user below.
        If vocontrol = False And vdcontrol = False And vstcontrol = False Then
            Heads.Visible = False
            Tails.Visible = False
            If neutralgamesite = 1 Then
                ' At a neutral site the stadium and city names come from TeamSelect. Otherwise
                ' they come from entries 435 and 434 of the home data.
                Stadiumname.Text = TeamSelect.Stadiumname1.Text + " - " + FinalAttendance + " (" + CStr(PercAttendance) + "%)"
                cityname.Text = TeamSelect.cityname1.Text
                ' The substring cuts at the first " - ", which removes the attendance suffix just
                ' added on the line above, for example "Field - 50,000 (80%)" becomes "Field".
                ' That text always contains " - ", so IndexOf never returns -1 here. A stadium
                ' name that itself contains " - " is cut at that earlier point.
                pbp.Text = "Welcome to " + Stadiumname.Text.Substring(0, Stadiumname.Text.IndexOf(" - ")) + "! The " + vraw(0) + " are ready to call the coin toss..."
            Else
                ' This welcome text reads entry 435 directly, so here it can be written before the
                ' stadium label. The neutral branch must write the label first, because it reads
                ' that text back.
                pbp.Text = "Welcome to " + hraw(435) + "! The " + vraw(0) + " will call the coin toss..."
                Stadiumname.Text = hraw(435) + " - " + FinalAttendance + " (" + CStr(PercAttendance) + "%)"
                cityname.Text = hraw(434)
            End If
        Else
            ' These branches build the same stadium and city text as the branches above. Only the
            ' welcome text differs, by its trailing "(see below)".
            If neutralgamesite = 1 Then
                Stadiumname.Text = TeamSelect.Stadiumname1.Text + " - " + FinalAttendance + " (" + CStr(PercAttendance) + "%)"
                cityname.Text = TeamSelect.cityname1.Text
                pbp.Text = "Welcome to " + Stadiumname.Text.Substring(0, Stadiumname.Text.IndexOf(" - ")) + "! The " + vraw(0) + " are ready to call the coin toss... (see below)"
            Else
                pbp.Text = "Welcome to " + hraw(435) + "! The " + vraw(0) + " will call the coin toss... (see below)"
                Stadiumname.Text = hraw(435) + " - " + FinalAttendance + " (" + CStr(PercAttendance) + "%)"
                cityname.Text = hraw(434)
            End If

            ' The toss buttons are shown only in this branch, where at least one visitor unit is
            ' under user control.
            Heads.Visible = True
            Tails.Visible = True
        End If

        ' The button text is reset again after the coin-toss setup, matching the value set near
        ' the start of the load.
        startgame.Text = "START GAME"
        ' These Refresh calls repaint the stadium, city and welcome text straight away while the
        ' load carries on, as was done for the clock.
        Stadiumname.Refresh()
        cityname.Refresh()
        pbp.Refresh()

        ' The score boxes are written a second time from vscore and hscore after the coin-toss
        ' setup.
        vscoresb.Text = vscore
        hscoresb.Text = hscore

        ' The punt and kicker grids get five rows per side, filled with the all-empty array.
        vPuntdata.Columns(0).DefaultCellStyle.BackColor = vcoachbox.BackColor
        vPuntdata.Columns(0).DefaultCellStyle.ForeColor = vcoachbox.ForeColor
        vPuntdata.Columns(0).DefaultCellStyle.SelectionBackColor = vcoachbox.BackColor
        vPuntdata.Columns(0).DefaultCellStyle.SelectionForeColor = vcoachbox.ForeColor
        vPuntdata.AllowUserToResizeRows = False
        vPuntdata.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
        vPuntdata.RowTemplate.Height = 20
        vPuntdata.Rows.Add(rowvals)
        vPuntdata.Rows.Add(rowvals)
        vPuntdata.Rows.Add(rowvals)
        vPuntdata.Rows.Add(rowvals)
        vPuntdata.Rows.Add(rowvals)
        ' The home punt grid is set up the same way, with the home coach colours and five empty
        ' rows.
        hpuntdata.Columns(0).DefaultCellStyle.BackColor = hcoachbox.BackColor
        hpuntdata.Columns(0).DefaultCellStyle.ForeColor = hcoachbox.ForeColor
        hpuntdata.Columns(0).DefaultCellStyle.SelectionBackColor = hcoachbox.BackColor
        hpuntdata.Columns(0).DefaultCellStyle.SelectionForeColor = hcoachbox.ForeColor
        hpuntdata.AllowUserToResizeRows = False
        hpuntdata.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
        hpuntdata.RowTemplate.Height = 20
        hpuntdata.Rows.Add(rowvals)
        hpuntdata.Rows.Add(rowvals)
        hpuntdata.Rows.Add(rowvals)
        hpuntdata.Rows.Add(rowvals)
        hpuntdata.Rows.Add(rowvals)

        ' These kicker grids belong to this form. The injury checks above read TeamSelect.vKdata
        ' and TeamSelect.hKdata instead.
        vKdata.Columns(0).DefaultCellStyle.BackColor = vcoachbox.BackColor
        vKdata.Columns(0).DefaultCellStyle.ForeColor = vcoachbox.ForeColor
        vKdata.Columns(0).DefaultCellStyle.SelectionBackColor = vcoachbox.BackColor
        vKdata.Columns(0).DefaultCellStyle.SelectionForeColor = vcoachbox.ForeColor
        vKdata.AllowUserToResizeRows = False
        vKdata.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
        vKdata.RowTemplate.Height = 20
        vKdata.Rows.Add(rowvals)
        vKdata.Rows.Add(rowvals)
        vKdata.Rows.Add(rowvals)
        vKdata.Rows.Add(rowvals)
        vKdata.Rows.Add(rowvals)
        hKdata.Columns(0).DefaultCellStyle.BackColor = hcoachbox.BackColor
        hKdata.Columns(0).DefaultCellStyle.ForeColor = hcoachbox.ForeColor
        hKdata.Columns(0).DefaultCellStyle.SelectionBackColor = hcoachbox.BackColor
        hKdata.Columns(0).DefaultCellStyle.SelectionForeColor = hcoachbox.ForeColor
        hKdata.AllowUserToResizeRows = False
        hKdata.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
        hKdata.RowTemplate.Height = 20
        hKdata.Rows.Add(rowvals)
        hKdata.Rows.Add(rowvals)
        hKdata.Rows.Add(rowvals)
        hKdata.Rows.Add(rowvals)
        hKdata.Rows.Add(rowvals)

        ' The specialist grids use the same 20-pixel rows, but each row holds only two values.
        hSpecialist.Columns(0).DefaultCellStyle.BackColor = hcoachbox.BackColor
        hSpecialist.Columns(0).DefaultCellStyle.ForeColor = hcoachbox.ForeColor
        hSpecialist.Columns(0).DefaultCellStyle.SelectionBackColor = hcoachbox.BackColor
        hSpecialist.Columns(0).DefaultCellStyle.SelectionForeColor = hcoachbox.ForeColor
        hSpecialist.AllowUserToResizeRows = False
        hSpecialist.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
        hSpecialist.RowTemplate.Height = 20
        ' Specialist rows take only two values.
        rowvals = {"", ""}
        hSpecialist.Rows.Add(rowvals)
        hSpecialist.Rows.Add(rowvals)
        hSpecialist.Rows.Add(rowvals)
        hSpecialist.Rows.Add(rowvals)
        hSpecialist.Rows.Add(rowvals)

        ' The visitor specialist grid mirrors the home one, with the visitor colours and five
        ' two-value rows.
        vSpecialist.Columns(0).DefaultCellStyle.BackColor = vcoachbox.BackColor
        vSpecialist.Columns(0).DefaultCellStyle.ForeColor = vcoachbox.ForeColor
        vSpecialist.Columns(0).DefaultCellStyle.SelectionBackColor = vcoachbox.BackColor
        vSpecialist.Columns(0).DefaultCellStyle.SelectionForeColor = vcoachbox.ForeColor
        vSpecialist.AllowUserToResizeRows = False
        vSpecialist.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
        vSpecialist.RowTemplate.Height = 20
        vSpecialist.Rows.Add(rowvals)
        vSpecialist.Rows.Add(rowvals)
        vSpecialist.Rows.Add(rowvals)
        vSpecialist.Rows.Add(rowvals)
        vSpecialist.Rows.Add(rowvals)
        ' These eight lines give both specialist name columns the colours they already received
        ' above, so they leave the appearance unchanged.
        hSpecialist.Columns(0).DefaultCellStyle.BackColor = hcoachbox.BackColor
        hSpecialist.Columns(0).DefaultCellStyle.ForeColor = hcoachbox.ForeColor
        hSpecialist.Columns(0).DefaultCellStyle.SelectionBackColor = hcoachbox.BackColor
        hSpecialist.Columns(0).DefaultCellStyle.SelectionForeColor = hcoachbox.ForeColor
        vSpecialist.Columns(0).DefaultCellStyle.BackColor = vcoachbox.BackColor
        vSpecialist.Columns(0).DefaultCellStyle.ForeColor = vcoachbox.ForeColor
        vSpecialist.Columns(0).DefaultCellStyle.SelectionBackColor = vcoachbox.BackColor
        vSpecialist.Columns(0).DefaultCellStyle.SelectionForeColor = vcoachbox.ForeColor
        ' The visitor select label is shown and the home one hidden at load, using the entry 27
        ' abbreviation, which may have been rewritten above.
        vunit.Text = vraw(27) + " SELECT:"
        hunit.Text = hraw(27) + " SELECT:"
        vunit.Visible = True
        hunit.Visible = False
        ' The in-game coordinator options simply mirror the TeamSelect check boxes, one per side.
        If TeamSelect.hcoordinator.Checked = True Then IGoptionHcoord.Checked = True Else IGoptionHcoord.Checked = False
        If TeamSelect.vcoordinator.Checked = True Then IGoptionVcoord.Checked = True Else IGoptionVcoord.Checked = False

        ' This must agree with the coin-toss branch above. Start is offered only when the visitors
        ' have no human control, otherwise the toss buttons are the way forward.
        If vocontrol = False And vdcontrol = False And vstcontrol = False Then startgame.Visible = True Else startgame.Visible = False

        ' An entry is filled here only when it compares equal to "". In Visual Basic a Nothing
        ' string also compares equal to "", so null entries get the default too. A string of
        ' spaces does not. The defaults repeat per group of six (70, 10, 10, 10, 10, 1) for groups
        ' starting at 224, 233, 242, 251 and 260, nine slots apart. The Integer is stored as its
        ' text, for example "70".
        If vraw(224) = "" Then vraw(224) = 70
        If vraw(225) = "" Then vraw(225) = 10
        If vraw(226) = "" Then vraw(226) = 10
        If vraw(227) = "" Then vraw(227) = 10
        If vraw(228) = "" Then vraw(228) = 10
        If vraw(229) = "" Then vraw(229) = 1
        If vraw(233) = "" Then vraw(233) = 70
        If vraw(234) = "" Then vraw(234) = 10
        If vraw(235) = "" Then vraw(235) = 10
        If vraw(236) = "" Then vraw(236) = 10
        If vraw(237) = "" Then vraw(237) = 10
        If vraw(238) = "" Then vraw(238) = 1
        If vraw(242) = "" Then vraw(242) = 70
        If vraw(243) = "" Then vraw(243) = 10
        If vraw(244) = "" Then vraw(244) = 10
        If vraw(245) = "" Then vraw(245) = 10
        If vraw(246) = "" Then vraw(246) = 10
        If vraw(247) = "" Then vraw(247) = 1
        If vraw(251) = "" Then vraw(251) = 70
        If vraw(252) = "" Then vraw(252) = 10
        If vraw(253) = "" Then vraw(253) = 10
        If vraw(254) = "" Then vraw(254) = 10
        If vraw(255) = "" Then vraw(255) = 10
        If vraw(256) = "" Then vraw(256) = 1
        If vraw(260) = "" Then vraw(260) = 70
        If vraw(261) = "" Then vraw(261) = 10
        If vraw(262) = "" Then vraw(262) = 10
        If vraw(263) = "" Then vraw(263) = 10
        If vraw(264) = "" Then vraw(264) = 10
        If vraw(265) = "" Then vraw(265) = 1

        ' These home-side defaults mirror the visitor block above, index for index. A change to
        ' one block must be copied to the other.
        If hraw(224) = "" Then hraw(224) = 70
        If hraw(225) = "" Then hraw(225) = 10
        If hraw(226) = "" Then hraw(226) = 10
        If hraw(227) = "" Then hraw(227) = 10
        If hraw(228) = "" Then hraw(228) = 10
        If hraw(229) = "" Then hraw(229) = 1
        If hraw(233) = "" Then hraw(233) = 70
        If hraw(234) = "" Then hraw(234) = 10
        If hraw(235) = "" Then hraw(235) = 10
        If hraw(236) = "" Then hraw(236) = 10
        If hraw(237) = "" Then hraw(237) = 10
        If hraw(238) = "" Then hraw(238) = 1
        If hraw(242) = "" Then hraw(242) = 70
        If hraw(243) = "" Then hraw(243) = 10
        If hraw(244) = "" Then hraw(244) = 10
        If hraw(245) = "" Then hraw(245) = 10
        If hraw(246) = "" Then hraw(246) = 10
        If hraw(247) = "" Then hraw(247) = 1
        If hraw(251) = "" Then hraw(251) = 70
        If hraw(252) = "" Then hraw(252) = 10
        If hraw(253) = "" Then hraw(253) = 10
        If hraw(254) = "" Then hraw(254) = 10
        If hraw(255) = "" Then hraw(255) = 10
        If hraw(256) = "" Then hraw(256) = 1
        If hraw(260) = "" Then hraw(260) = 70
        If hraw(261) = "" Then hraw(261) = 10
        If hraw(262) = "" Then hraw(262) = 10
        If hraw(263) = "" Then hraw(263) = 10
        If hraw(264) = "" Then hraw(264) = 10
        If hraw(265) = "" Then hraw(265) = 1

        ' Example: an empty vraw(224) became "70" above, so vinitial(224) is now 70. Slots between
        ' the groups, such as 230 to 232, are copied again too, but they got no default and take
        ' whatever vraw holds at this point.
        For location As Integer = 224 To 265
            If IsNumeric(vraw(location)) Then vinitial(location) = CInt(vraw(location))
            ' The home defaults are converted in the same pass. A non-numeric home entry leaves
            ' its hinitial slot as it was.
            If IsNumeric(hraw(location)) Then hinitial(location) = CInt(hraw(location))
        Next

        ' This runs last, after every field, grid and label above is already in place.
        Windload()


    End Sub
End Class
