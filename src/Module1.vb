''' <summary>
''' Holds the program's shared state as Friend fields of a VB module, so each member is implicitly
''' Shared, exists once per process and can be read or written directly by any code in the same
''' assembly, with no instance needed. The module declares no methods, so it applies no rules of its
''' own: every value changes only through direct assignment, and whatever was written last is what
''' the next reader sees. Most groups come as a v-prefixed set with a matching h-prefixed set, and
''' many are laid out as per-slot counters or flags for numbered slots such as QB1–QB4, RB1–RB5 and
''' WR1–WR8. Field initializers run once, when the module is first touched; nothing here puts a
''' field back to its initial value, so a value stays until some assignment replaces it.
''' </summary>
Module Module1
    ''' <summary>
    ''' None of the fields from here through OTends has an initializer, so each starts at its type's
    ''' default: 0 for Integer and Decimal, False for Boolean, and Nothing for String and for the
    ''' unsized arrays. Later fields mostly spell out = 0 or = False, which gives the same start.
    ''' The later fields that really differ from the default are strings set to "" or other text and
    ''' the numbers or flags given a non-default value.
    ''' </summary>
    Friend LN As Integer
    Friend firstnameCount As Integer
    ''' <summary>
    ''' firstname and lastname are declared without bounds, so each stays Nothing until a ReDim or
    ''' an array assignment gives it storage. Indexing either one before that raises
    ''' NullReferenceException. firstnameCount is a separate Integer and is not linked to either
    ''' array's length. A loop bounded by the counter instead of UBound or Length runs past the end
    ''' if the two differ, and then raises IndexOutOfRangeException.
    ''' </summary>
    Friend firstname() As String
    Friend lastname() As String
    ''' <summary>
    ''' Holder, like every String field up to OTends, starts as Nothing rather than an empty string.
    ''' VB's = operator and Len treat Nothing as empty, so Holder = "" is True and Len(Holder) is 0.
    ''' Instance members such as Holder.Length or Holder.Trim() raise NullReferenceException until a
    ''' value has been assigned.
    ''' </summary>
    Friend Holder As String
    ''' <summary>
    ''' prioryardline and priorside are Strings, while yardline further down is an Integer.
    ''' Comparing or copying between them needs a conversion. CInt raises InvalidCastException on
    ''' text that is not numeric, while Val returns 0 when the text has no leading digits.
    ''' </summary>
    Friend prioryardline As String
    Friend priorside As String
    Friend runORscramble As String
    Friend AttLength As Integer
    Friend YLspace As String
    Friend vBOXo As String
    Friend hBOXo As String
    ''' <summary>
    ''' truecaughtat and the later caughtat are two independent Integers. Assigning one leaves the
    ''' other unchanged, so code that needs both to agree has to write both.
    ''' </summary>
    Friend truecaughtat As Integer
    ''' <summary>
    ''' vinitialcoach and hinitialcoach are declared apart from the vinitialRB/hinitialRB group
    ''' below but, like that group, they read 0 until assigned.
    ''' </summary>
    Friend vinitialcoach As Integer
    Friend hinitialcoach As Integer
    ''' <summary>
    ''' VB identifiers are case-insensitive, so fumbleReturnRoll and fumblereturnroll name the same
    ''' field. A new field whose name differs from an existing one only in letter case is a
    ''' duplicate declaration and will not compile. The same holds for every mixed-case name in this
    ''' module.
    ''' </summary>
    Friend fumbleReturnRoll As Integer
    Friend fumblereturndistance As Integer
    ''' <summary>
    ''' vraw, hraw and wraw are unsized String arrays. Like firstname, each is Nothing until a ReDim
    ''' or an array assignment, and UBound on a Nothing array raises an exception.
    ''' </summary>
    Friend vraw() As String
    Friend hraw() As String
    Friend wraw() As String
    ''' <summary>
    ''' FinalAttendance is a String and PercAttendance is a Decimal, so putting one into the other
    ''' means formatting or parsing. Decimal.ToString follows the current culture, so 0.5 renders as
    ''' "0.5" in some cultures and "0,5" in others, and parsing that text back follows the same
    ''' culture.
    ''' </summary>
    Friend FinalAttendance As String
    Friend PercAttendance As Decimal
    Friend kickreturnrating As Integer
    Friend playcall As Integer
    Friend vball2ndhalf As Integer
    ''' <summary>
    ''' start and finish are Decimal, which keeps base-10 fractions exact. For example, 1.1D - 0.1D
    ''' is exactly 1.0D, whereas the same sum in Double carries a rounding error.
    ''' </summary>
    Friend start As Decimal
    Friend finish As Decimal
    Friend yardline As Integer
    Friend kickreturner As String
    Friend kickoffob As Boolean
    Friend kickreturn As Integer
    ''' <summary>
    ''' KRrolltot, KRroll1 and KRroll2 are plain fields, not computed properties. KRrolltot does not
    ''' follow later changes to the other two; it holds whatever was assigned to it last. The same
    ''' is true of every total, average and count in this module.
    ''' </summary>
    Friend KRrolltot As Integer
    Friend KRroll1 As Integer
    Friend KRroll2 As Integer
    Friend Krollcheck As String
    Friend checkpen As Integer
    ''' <summary>
    ''' RC and the later runner are Decimal. Converting either to an Integer such as Runyards, with
    ''' CInt or by implicit conversion, rounds half-way values to the nearest even number: 4.5
    ''' becomes 4, 5.5 becomes 6, and 4.6 becomes 5.
    ''' </summary>
    Friend RC As Decimal
    Friend runc1 As Integer
    Friend Runyards As Integer
    Friend unipenalty As Integer
    Friend ballcarrier As String
    Friend obroll As Integer
    ''' <summary>
    ''' statsupdate through Fumblecheck are Integers, not Booleans, so each can hold any value, not
    ''' just 0 and 1. When one is converted to Boolean, every non-zero value counts as True, so
    ''' CBool(2) and CBool(-1) are both True.
    ''' </summary>
    Friend statsupdate As Integer
    Friend timeoutallow As Integer
    Friend clockallow As Integer
    Friend xpallow As Integer
    Friend gotovkickoff As Integer
    Friend gotohkickoff As Integer
    Friend TDcheck As Integer
    Friend Fumblecheck As Integer
    Friend runner As Decimal
    Friend TDlength As Integer
    Friend FGlength As Integer
    ''' <summary>
    ''' FGRandomizer, FGRandomizer2, FGPercent and FGmiss sit apart from FGpercentage near the end.
    ''' FGPercent and FGpercentage are different identifiers, not one field written two ways, and
    ''' writing one never changes the other.
    ''' </summary>
    Friend FGRandomizer As Integer
    Friend FGRandomizer2 As Integer
    Friend FGPercent As Integer
    Friend FGmiss As Integer
    ''' <summary>
    ''' Puntblock is an Integer and is independent of the Boolean puntblockon declared near the end;
    ''' the two can hold unrelated values.
    ''' </summary>
    Friend Puntblock As Integer
    Friend puntrecoverer As String
    Friend puntlength As Integer
    Friend puntlengthcalc As Integer
    Friend puntoutofbounds As Integer
    Friend puntOBcalc As Integer
    Friend bouncecalc As Integer
    Friend bounce As Integer
    Friend hpuntreturner As String
    Friend decidebounce As Integer
    Friend decidefaircatch As Integer
    Friend puntreturnstat As Integer
    Friend puntreturndistance As Integer
    Friend puntreturnyds As Integer
    ''' <summary>
    ''' puntreturnaverage is an Integer, so a fraction assigned to it is rounded away. For example,
    ''' 38 / 5 gives 7.6, which stored here becomes 8. 38 \ 5 gives 7, because integer division
    ''' drops the remainder.
    ''' </summary>
    Friend puntreturnaverage As Integer
    Friend preturnyds As Integer
    Friend pretob As Integer
    Friend passer As String
    Friend QBthrowrating As Integer
    Friend passresult As Integer
    Friend catchdistance As Integer
    Friend passerint As String
    Friend passerscram As Integer
    Friend receivername As String
    Friend receiverrating As Integer
    Friend receiveryards As Integer
    Friend xvalue As Integer
    Friend obreceiver As Integer
    Friend passrandomizer As Integer
    ''' <summary>
    ''' sackerid, intid and fieldgoalblocker start as Nothing. Code that concatenates them with
    ''' &amp; gets no exception, since &amp; treats Nothing as empty, but calling a String method on
    ''' them first raises NullReferenceException.
    ''' </summary>
    Friend sackerid As String
    Friend caughtat As Integer
    Friend intid As String
    Friend fieldgoalblocker As String
    ''' <summary>
    ''' The fractional parts are Strings and the whole parts are Integers, so joining a whole part
    ''' and a fractional part needs an explicit conversion on one side. The v and h pairs are
    ''' separate fields and never share a value.
    ''' </summary>
    Friend vvfractionalpart As String
    Friend hhfractionalpart As String
    Friend vwholepart As Integer
    Friend hwholepart As Integer
    ''' <summary>
    ''' Integer punt counts and yards sit next to Decimal averages. With Integers 95 and 2, 95 / 2
    ''' gives the Double 47.5, which a Decimal average keeps as 47.5, while 95 \ 2 gives 47. If the
    ''' count is 0, / gives Infinity or NaN, and storing that in a Decimal raises OverflowException;
    ''' \ raises DivideByZeroException.
    ''' </summary>
    Friend vpuntn As Integer
    Friend hpuntn As Integer
    Friend vpuntyds As Integer
    Friend hpuntyds As Integer
    Friend vpuntavg As Decimal
    Friend hpuntavg As Decimal
    Friend StringToPrint As String
    Friend injuredd As String
    ''' <summary>
    ''' vrundavg and hrundavg are Decimal, while vpassd and hpassd are Integer. A fraction assigned
    ''' to the pass fields is rounded, but one assigned to the run fields is kept.
    ''' </summary>
    Friend vrundavg As Decimal
    Friend hrundavg As Decimal
    Friend vpassd As Integer
    Friend hpassd As Integer
    ''' <summary>
    ''' timetosumm, summarywrite and gsummarywrite are three independent Strings that start as
    ''' Nothing. Appending with &amp;= works on them from the start, because &amp; treats Nothing as
    ''' an empty string.
    ''' </summary>
    Friend timetosumm As String
    Friend dpassint As Integer
    Friend tipped As Integer
    Friend remainingyards As Integer
    Friend notscreen As Integer
    Friend summarywrite As String
    Friend blockedfgreturner As String
    Friend gsummarywrite As String
    Friend punthelper As Integer
    Friend Dchoice As String
    Friend intskillpoints As Integer
    Friend PRstyle As String
    ''' <summary>
    ''' These eight Booleans, four per side with suffixes d, o, st and kickoff, all start False.
    ''' They do not depend on the Integers vcontrol and hcontrol declared near the end, which start
    ''' at 1, or on the Integer vdefensecpucontrolled/hdefensecpucontrolled fields.
    ''' </summary>
    Friend vdcontrol As Boolean
    Friend vocontrol As Boolean
    Friend vstcontrol As Boolean
    Friend vkickoffcontrol As Boolean
    Friend hkickoffcontrol As Boolean
    Friend hdcontrol As Boolean
    Friend hocontrol As Boolean
    Friend hstcontrol As Boolean
    ''' <summary>
    ''' Each side has three play-style Strings: cpuplaystyle, cpuspecplaystyle and cpuDplaystyle,
    ''' the last declared a few lines further down. All start as Nothing, so a comparison using =
    ''' sees them as equal to "" until assigned.
    ''' </summary>
    Friend vcpuplaystyle As String
    Friend vcpuspecplaystyle As String
    Friend hcpuplaystyle As String
    Friend hcpuspecplaystyle As String
    ''' <summary>
    ''' temperature, rainlevel and windlevel are Integers starting at 0. dome and rdome are
    ''' Booleans, while Domey and retractable near the end are Integers; all five are independent of
    ''' one another.
    ''' </summary>
    Friend temperature As Integer
    Friend rainlevel As Integer
    Friend windlevel As Integer
    Friend dome As Boolean
    Friend rdome As Boolean
    Friend weathertype As String
    Friend weathernumber As Integer
    Friend windnumber As Integer
    Friend weatherreceiver As Integer
    Friend nextdisplay As Boolean
    Friend kicktemp As Integer
    Friend kickweather As String
    Friend vcpuDplaystyle As String
    Friend hcpuDplaystyle As String
    ''' <summary>
    ''' The v initial set is five Decimal RB slots, six Integer WR slots, a Decimal runD and an
    ''' Integer passD; the h set starting with hinitialRB1 has the same shape. Only six WR slots
    ''' exist here, although other WR groups below run to eight.
    ''' </summary>
    Friend vinitialRB1 As Decimal
    Friend vinitialRB2 As Decimal
    Friend vinitialRB3 As Decimal
    Friend vinitialRB4 As Decimal
    Friend vinitialRB5 As Decimal
    Friend vinitialWR1 As Integer
    Friend vinitialWR2 As Integer
    Friend vinitialWR3 As Integer
    Friend vinitialWR4 As Integer
    Friend vinitialWR5 As Integer
    Friend vinitialWR6 As Integer
    Friend vinitialrunD As Decimal
    Friend vinitialpassD As Integer
    Friend hinitialRB1 As Decimal
    Friend hinitialRB2 As Decimal
    Friend hinitialRB3 As Decimal
    Friend hinitialRB4 As Decimal
    Friend hinitialRB5 As Decimal
    Friend hinitialWR1 As Integer
    Friend hinitialWR2 As Integer
    Friend hinitialWR3 As Integer
    Friend hinitialWR4 As Integer
    Friend hinitialWR5 As Integer
    Friend hinitialWR6 As Integer
    Friend hinitialrunD As Decimal
    Friend hinitialpassD As Integer
    ''' <summary>
    ''' speed is a Decimal with no initializer, so it starts at 0. speeed, declared later, is a
    ''' separate Integer that starts at 500. The two names differ by one letter, so a typo picks the
    ''' wrong one and still compiles.
    ''' </summary>
    Friend specificity As String
    Friend speed As Decimal
    Friend nameeditforecolor As String
    Friend road1editforecolor As String
    Friend home1editforecolor As String
    Friend homeeditforecolor As String
    Friend roadeditforecolor As String
    Friend OTends As Boolean
    ''' <summary>
    ''' gameMinutes = 15 and gameSeconds = 0 hold the same starting value as the Time string "15:00"
    ''' declared near the end. All three are independent fields: changing the Integers does not
    ''' rewrite Time, and assigning Time does not update the Integers.
    ''' </summary>
    Friend gameMinutes As Integer = 15
    Friend gameSeconds As Integer = 0
    Friend dramaticpause As Boolean = False
    Friend freetoadvance As Boolean = False
    ''' <summary>
    ''' The QBrating Integers start at 0 and its Strings start as "", so the Strings can be
    ''' measured, trimmed or concatenated before any assignment without a null check.
    ''' </summary>
    Friend QBratingATT As Integer = 0
    Friend QBratingCOM As Integer = 0
    Friend QBratingTD As Integer = 0
    Friend QBratingINT As Integer = 0
    Friend QBratingAUD As String = ""
    Friend QBratingRAT As String = ""
    Friend QBrunratingRAT As String = ""
    Friend QBratingCAR As Integer = 0
    Friend QBratingYDS As Integer = 0
    Friend vhelmetload As String = ""
    Friend hhelmetload As String = ""
    ''' <summary>
    ''' saveisV is one of the few Booleans in the module that start True; the others include
    ''' crowdnoise, initialboxload, vcoordinateability, hcoordinateability, vPreloadhelmet and
    ''' hPreloadhelmet.
    ''' </summary>
    Friend saveisV As Boolean = True
    ''' <summary>
    ''' The four pregame choices are independent Booleans. No declaration forces just one of heads
    ''' or tails, or of kick or receive, to be True, so any combination can hold at once.
    ''' </summary>
    Friend pregameCalledHeads As Boolean = False
    Friend pregameCalledTails As Boolean = False
    Friend pregameChooseKick As Boolean = False
    Friend pregameChooseReceive As Boolean = False
    Friend hwindtime As Boolean = False
    ''' <summary>
    ''' The create group is nineteen Integers and four Booleans, all starting at zero or False.
    ''' createTKL and createTACKLE are distinct fields, as are createINT and createINTER; writing
    ''' one leaves its look-alike unchanged.
    ''' </summary>
    Friend createATT As Integer = 0
    Friend createCOM As Integer = 0
    Friend createTD As Integer = 0
    Friend createINT As Integer = 0
    Friend createCAR As Integer = 0
    Friend createCARYDS As Integer = 0
    Friend createEXP As Integer = 0
    Friend createSTYLE As Integer = 0
    Friend createREC As Integer = 0
    Friend createRECYDS As Integer = 0
    Friend createKR As Integer = 0
    Friend createKRYDS As Integer = 0
    Friend createPR As Integer = 0
    Friend createPRYDS As Integer = 0
    Friend createTKL As Integer = 0
    Friend createTACKLE As Integer = 0
    Friend createTFL As Integer = 0
    Friend createINTER As Integer = 0
    Friend createSACK As Integer = 0
    Friend Ocreatechecked As Boolean = False
    Friend Dcreatechecked As Boolean = False
    Friend Screatechecked As Boolean = False
    Friend OLcreatechecked As Boolean = False
    ''' <summary>
    ''' vwindtime is declared away from its counterpart hwindtime above; the position does not
    ''' matter, and both start False.
    ''' </summary>
    Friend vwindtime As Boolean = False
    Friend vpregameprekick As Boolean = False
    Friend hpregameprekick As Boolean = False
    Friend sound As Boolean = False
    Friend speeed As Integer = 500
    ''' <summary>
    ''' The kickoff step flags come in V/H pairs, from vprekickoff1/hprekickoff1 to
    ''' VkicksofffumlostFINAL/HkicksofffumlostFINAL. Each is a separate Boolean starting False, and
    ''' nothing here stops several from being True at once. Because names are case-insensitive,
    ''' VkicksoffPT2 and vkicksoffpt2 are the same field.
    ''' </summary>
    Friend vprekickoff1 As Boolean = False
    Friend hprekickoff1 As Boolean = False
    Friend onsidesresult As Boolean = False
    ''' <summary>
    ''' defendleft1 and defendright1 are separate Booleans, so both can be True, or both False, at
    ''' the same time.
    ''' </summary>
    Friend defendleft1 As Boolean = False
    Friend defendright1 As Boolean = False
    Friend VkicksoffPT2 As Boolean = False
    Friend HkicksoffPT2 As Boolean = False
    Friend VkicksOffKnee As Boolean = False
    Friend HkicksOffKnee As Boolean = False
    Friend VkicksOffreturn1 As Boolean = False
    Friend HkicksOffreturn1 As Boolean = False
    Friend VactionKicksoffinjury1 As Boolean = False
    Friend HactionKicksoffinjury1 As Boolean = False
    Friend VactionKicksoffinjury2 As Boolean = False
    Friend HactionKicksoffinjury2 As Boolean = False
    Friend VkicksOffresolution As Boolean = False
    Friend HkicksOffresolution As Boolean = False
    Friend VkicksoffHolding1 As Boolean = False
    Friend HkicksoffHolding1 As Boolean = False
    Friend VkicksoffFUMlost As Boolean = False
    Friend HkicksoffFUMlost As Boolean = False
    Friend VkicksoffFUMnotlost As Boolean = False
    Friend HkicksoffFUMnotlost As Boolean = False
    Friend VkicksofffumlostFINAL As Boolean = False
    Friend HkicksofffumlostFINAL As Boolean = False
    ''' <summary>
    ''' Tier2KR and Tier3KR have no Tier1 counterpart in this module. KRTD and SKRTD are two
    ''' separate flags.
    ''' </summary>
    Friend Tier2KR As Boolean = False
    Friend Tier3KR As Boolean = False
    Friend KRTD As Boolean = False
    Friend SKRTD As Boolean = False
    Friend postTD As Boolean = False
    Friend PATsnap As Boolean = False
    Friend PATblocked As Boolean = False
    ''' <summary>
    ''' injuredNOSTATS is a single flag shared by both sides, not one per team.
    ''' </summary>
    Friend injuredNOSTATS As Boolean = False
    Friend PrePunt2 As Boolean = False
    Friend PATisUp As Boolean = False
    Friend PATresult As Boolean = False
    ''' <summary>
    ''' The two-point flags are per side for the click choices (v/h, run/pass) but shared for the
    ''' later stages such as twopointrunSTART and twoptPRESSURE. Any number of them can be True
    ''' together.
    ''' </summary>
    Friend vtwopointRunClick As Boolean = False
    Friend vtwopointPassClick As Boolean = False
    Friend htwopointRunClick As Boolean = False
    Friend htwopointPassClick As Boolean = False
    Friend twopointrunSTART As Boolean = False
    Friend twopointpassSTART As Boolean = False
    Friend twopointrunQB As Boolean = False
    Friend twopointrunEND As Boolean = False
    Friend twopointpassEND As Boolean = False
    Friend twoptTIME As Boolean = False
    Friend twoptPRESSURE As Boolean = False
    Friend twoptpassMID As Boolean = False
    Friend twopointpassSCRAM As Boolean = False
    Friend halftimeSTART As Boolean = False
    Friend halftimeEND As Boolean = False
    Friend startingupOT As Boolean = False
    ''' <summary>
    ''' game_is_over and game_is_overPOSTSCORE are Booleans, while gameover and halfover further
    ''' down are Integers. The four are unrelated storage: setting one does not change the others.
    ''' </summary>
    Friend game_is_over As Boolean = False
    Friend game_is_overPOSTSCORE As Boolean = False
    Friend calltheOTtoss As Boolean = False
    Friend display_the_defense As Boolean = False
    Friend quarter_is_over As Boolean = False
    Friend twominutewarning As Boolean = False
    ''' <summary>
    ''' The safety-kick flags and Tier2SPKR–Tier4SPKR are independent Booleans starting False, with
    ''' no Tier1SPKR in this module.
    ''' </summary>
    Friend safetypuntAWAY As Boolean = False
    Friend safetykickSTART As Boolean = False
    Friend safetypuntMID As Boolean = False
    Friend safetypuntMUFF As Boolean = False
    Friend safetypuntmuffEND As Boolean = False
    Friend safetypuntfaircatchEND As Boolean = False
    Friend safetypuntreturnshowtime As Boolean = False
    Friend safetypuntlost As Boolean = False
    Friend safetypuntretained As Boolean = False
    Friend Tier2SPKR As Boolean = False
    Friend Tier3SPKR As Boolean = False
    Friend Tier4SPKR As Boolean = False
    Friend safetypuntinjury1 As Boolean = False
    Friend safetypuntinjury2 As Boolean = False
    Friend safetykickresolution As Boolean = False
    Friend safetykickhold As Boolean = False
    Friend safetyKRfumretain As Boolean = False
    Friend safetyKRfum_lost As Boolean = False
    ''' <summary>
    ''' The punt flags, including PBtier1–PBtier4, are independent Booleans starting False.
    ''' </summary>
    Friend punt_to As Boolean = False
    Friend punt_away As Boolean = False
    Friend puntpostsnap As Boolean = False
    Friend punt_blockedSTART As Boolean = False
    Friend blockedpuntreturn As Boolean = False
    Friend puntblockret2 As Boolean = False
    Friend PBtier1 As Boolean = False
    Friend PBtier2 As Boolean = False
    Friend PBtier3 As Boolean = False
    Friend PBtier4 As Boolean = False
    Friend punt_awaySTART As Boolean = False
    Friend letpuntgo As Boolean = False
    Friend puntrollend As Boolean = False
    ''' <summary>
    ''' puntORsafety and puntORFG start as "" rather than Nothing, so string methods work on them
    ''' from the start. Their non-empty values are set only by assignment.
    ''' </summary>
    Friend puntORsafety As String = ""
    Friend puntORFG As String = ""
    ''' <summary>
    ''' preFG1, preFG2 and the later preFG1point1 are three separate flags; the name of the third
    ''' does not link it to the first two.
    ''' </summary>
    Friend prepuntpause As Boolean = False
    Friend preFG1 As Boolean = False
    Friend preFG2 As Boolean = False
    ''' <summary>
    ''' The pre-snap penalty flags, and the FG kick flags mixed among them, are independent Booleans
    ''' starting False.
    ''' </summary>
    Friend presnapPENALTY As Boolean = False
    Friend FGkickBLOCK As Boolean = False
    Friend FGkickUP As Boolean = False
    Friend presnapPENmid As Boolean = False
    Friend falsestartEND As Boolean = False
    Friend offsidesPREend As Boolean = False
    Friend postpen1STDOWN As Boolean = False
    ''' <summary>
    ''' Tosser and Tossertwo are two independent Booleans.
    ''' </summary>
    Friend Tosser As Boolean = False
    Friend Tossertwo As Boolean = False
    Friend FGkickblock2 As Boolean = False
    ''' <summary>
    ''' The punter and kicker injury flags come in pairs of a state flag and a resolution flag. The
    ''' pairs are separate fields, so clearing one flag of a pair leaves the other unchanged.
    ''' </summary>
    Friend punterishurt As Boolean = False
    Friend punterhurt_rez As Boolean = False
    Friend punterisPENhurt As Boolean = False
    Friend punterPENhurt_rez As Boolean = False
    Friend runningintokicker As Boolean = False
    Friend roughingthekicker As Boolean = False
    Friend FGkickUP2 As Boolean = False
    Friend FinalmissedFGEND As Boolean = False
    Friend KickerIsHurt As Boolean = False
    Friend kickerhurt_rez As Boolean = False
    Friend QBwillRUN As Boolean = False
    Friend preFG1point1 As Boolean = False
    Friend RunMID As Boolean = False
    ''' <summary>
    ''' fatiguecarries is an Integer counter placed among Booleans. It starts at 0 and changes only
    ''' when assigned.
    ''' </summary>
    Friend fatiguecarries As Integer = 0
    Friend CPUfake As Boolean = False
    Friend midAudible As Boolean = False
    Friend EvaluateAudible As Boolean = False
    Friend check1Dor4D As Boolean = False
    ''' <summary>
    ''' clock_is_stopped, clockRunning and canthisclockrun are three separate Booleans. Setting one
    ''' does not change the others, so they can hold combinations that contradict each other, such
    ''' as both clock_is_stopped and clockRunning True.
    ''' </summary>
    Friend clock_is_stopped As Boolean = False
    ''' <summary>
    ''' The runner and defender injury flags are separate from injured_name. injured_name starts as
    ''' "", while injuredd near the top is a different String that starts as Nothing.
    ''' </summary>
    Friend runner_is_hurt As Boolean = False
    Friend runner_hurt_res As Boolean = False
    Friend defender_is_hurt As Boolean = False
    Friend injured_name As String = ""
    Friend D_hurtEND As Boolean = False
    ''' <summary>
    ''' run_fum_retained and run_fum_lost are separate flags. Both can be True or both False, and
    ''' the same holds for WRfumLOST and WRfumRETAINED further down.
    ''' </summary>
    Friend run_fum_retained As Boolean = False
    Friend run_fum_lost As Boolean = False
    Friend personal_foul As Boolean = False
    Friend hold_offense As Boolean = False
    ''' <summary>
    ''' runtier1–runtier3 are independent Booleans starting False.
    ''' </summary>
    Friend runtier1 As Boolean = False
    Friend runtier2 As Boolean = False
    Friend runtier3 As Boolean = False
    ''' <summary>
    ''' The pass-stage flags from PrePass to BattedINT are independent Booleans starting False.
    ''' </summary>
    Friend PrePass As Boolean = False
    Friend PrePass2 As Boolean = False
    Friend PassMidSack As Boolean = False
    Friend QBsackinjured As Boolean = False
    Friend PassMidSackFum As Boolean = False
    Friend PassMidAction2 As Boolean = False
    Friend DefensivePI As Boolean = False
    Friend DefensivePI2 As Boolean = False
    Friend TippedPass As Boolean = False
    Friend BattedINT As Boolean = False
    Friend INTreturn As Boolean = False
    ''' <summary>
    ''' The INT tier flags and the REC tier flags each run from Tier0 to Tier3, four flags per
    ''' group.
    ''' </summary>
    Friend INTTier0 As Boolean = False
    Friend INTTier1 As Boolean = False
    Friend INTTier2 As Boolean = False
    Friend INTTier3 As Boolean = False
    Friend RECTier0 As Boolean = False
    Friend RECTier1 As Boolean = False
    Friend RECTier2 As Boolean = False
    Friend RECTier3 As Boolean = False
    Friend OffensivePASSpen As Boolean = False
    Friend DefensivepassPEN As Boolean = False
    Friend WRfumLOST As Boolean = False
    Friend WRfumRETAINED As Boolean = False
    ''' <summary>
    ''' slowtheCPU and startthecpu are separate flags; either, both or neither can be True.
    ''' </summary>
    Friend spike2 As Boolean = False
    Friend slowtheCPU As Boolean = False
    Friend startthecpu As Boolean = False
    Friend TimerWASenabled As Boolean = False
    ''' <summary>
    ''' vXPatt and hXPatt are Integers separate from the String fields vXPs and hXPs near the end;
    ''' writing either kind never updates the other.
    ''' </summary>
    Friend vXPatt As Integer = 0
    Friend hXPatt As Integer = 0
    ''' <summary>
    ''' Each visiting slot from K1 to K5 gets seven Integer counters: shortatt, midatt, longatt,
    ''' shortmade, midmade, longmade and long, 35 in all. The h group below has the same layout.
    ''' When a made count is divided by an att count that is still 0, / gives Infinity or NaN, and \
    ''' raises DivideByZeroException.
    ''' </summary>
    Friend vK1shortatt As Integer = 0
    Friend vK1midatt As Integer = 0
    Friend vK1longatt As Integer = 0
    Friend vK1shortmade As Integer = 0
    Friend vK1midmade As Integer = 0
    Friend vK1longmade As Integer = 0
    Friend vK1long As Integer = 0
    Friend vK2shortatt As Integer = 0
    Friend vK2midatt As Integer = 0
    Friend vK2longatt As Integer = 0
    Friend vK2shortmade As Integer = 0
    Friend vK2midmade As Integer = 0
    Friend vK2longmade As Integer = 0
    Friend vK2long As Integer = 0
    Friend vK3shortatt As Integer = 0
    Friend vK3midatt As Integer = 0
    Friend vK3longatt As Integer = 0
    Friend vK3shortmade As Integer = 0
    Friend vK3midmade As Integer = 0
    Friend vK3longmade As Integer = 0
    Friend vK3long As Integer = 0
    Friend vK4shortatt As Integer = 0
    Friend vK4midatt As Integer = 0
    Friend vK4longatt As Integer = 0
    Friend vK4shortmade As Integer = 0
    Friend vK4midmade As Integer = 0
    Friend vK4longmade As Integer = 0
    Friend vK4long As Integer = 0
    Friend vK5shortatt As Integer = 0
    Friend vK5midatt As Integer = 0
    Friend vK5longatt As Integer = 0
    Friend vK5shortmade As Integer = 0
    Friend vK5midmade As Integer = 0
    Friend vK5longmade As Integer = 0
    Friend vK5long As Integer = 0
    Friend hK1shortatt As Integer = 0
    Friend hK1midatt As Integer = 0
    Friend hK1longatt As Integer = 0
    Friend hK1shortmade As Integer = 0
    Friend hK1midmade As Integer = 0
    Friend hK1longmade As Integer = 0
    Friend hK1long As Integer = 0
    Friend hK2shortatt As Integer = 0
    Friend hK2midatt As Integer = 0
    Friend hK2longatt As Integer = 0
    Friend hK2shortmade As Integer = 0
    Friend hK2midmade As Integer = 0
    Friend hK2longmade As Integer = 0
    Friend hK2long As Integer = 0
    Friend hK3shortatt As Integer = 0
    Friend hK3midatt As Integer = 0
    Friend hK3longatt As Integer = 0
    Friend hK3shortmade As Integer = 0
    Friend hK3midmade As Integer = 0
    Friend hK3longmade As Integer = 0
    Friend hK3long As Integer = 0
    Friend hK4shortatt As Integer = 0
    Friend hK4midatt As Integer = 0
    Friend hK4longatt As Integer = 0
    Friend hK4shortmade As Integer = 0
    Friend hK4midmade As Integer = 0
    Friend hK4longmade As Integer = 0
    Friend hK4long As Integer = 0
    Friend hK5shortatt As Integer = 0
    Friend hK5midatt As Integer = 0
    Friend hK5longatt As Integer = 0
    Friend hK5shortmade As Integer = 0
    Friend hK5midmade As Integer = 0
    Friend hK5longmade As Integer = 0
    Friend hK5long As Integer = 0
    ''' <summary>
    ''' vkoTOTAL, hkoTOTAL, vTBtotal and hTBtotal are separate from the per-slot KO and TB counters.
    ''' The slot counters are never summed into these totals automatically.
    ''' </summary>
    Friend vkoTOTAL As Integer = 0
    Friend hkoTOTAL As Integer = 0
    Friend vTBtotal As Integer = 0
    Friend hTBtotal As Integer = 0
    Friend injuryTOpenalty As Boolean = False
    ''' <summary>
    ''' vinitial and hinitial each hold 406 Strings, indices 0 to 405, and every element starts as
    ''' Nothing. An index of 406 or more, or below 0, raises IndexOutOfRangeException.
    ''' </summary>
    Friend vinitial(405) As String
    Friend hinitial(405) As String
    ''' <summary>
    ''' rolling5v and rolling5h hold five Strings each, indices 0 to 4. rolling5passcount and
    ''' rolling5runcount are separate Integers. If a counter is used as an index, it must stay
    ''' within 0 to 4, since index 5 raises IndexOutOfRangeException.
    ''' </summary>
    Friend rolling5v(4) As String
    Friend rolling5h(4) As String
    Friend rolling5passcount As Integer = 0
    Friend rolling5runcount As Integer = 0
    ''' <summary>
    ''' The four injury arrays each hold ten Strings, indices 0 to 9, and all elements start as
    ''' Nothing.
    ''' </summary>
    Friend vQinjury(9) As String
    Friend vHinjury(9) As String
    Friend hQinjury(9) As String
    Friend hHinjury(9) As String
    Friend kickblocker As String = ""
    Friend kickoffroll As Integer = 0
    Friend kickoffdistance As Integer = 0
    ''' <summary>
    ''' hurtName, severity, hurtTeam and hurtPos start as "". They are distinct from injured_name
    ''' and injuredd, so filling one set leaves the others unchanged.
    ''' </summary>
    Friend hurtName As String = ""
    ''' <summary>
    ''' currentScore is a String that starts as "0-0", while vscore and hscore near the end are
    ''' Integers that start at 0. The two start out matching, but nothing here keeps them in step
    ''' afterwards.
    ''' </summary>
    Friend currentScore As String = "0-0"
    Friend severity As String = ""
    Friend hurtTeam As String = ""
    Friend hurtPos As String = ""
    Friend fourthdowncallout As Boolean = False
    Friend fourthcalledout As Boolean = False
    ''' <summary>
    ''' The wildcat flags come as one announce flag and four post flags, run and pass for two
    ''' stages. All start False.
    ''' </summary>
    Friend announceWildcat As Boolean = False
    Friend postPasswildcat As Boolean = False
    Friend postRunwildcat As Boolean = False
    Friend postPass2wildcat As Boolean = False
    Friend postRun2wildcat As Boolean = False
    Friend nextPlayQBpicker As Boolean = False
    Friend isFakePuntPass As Boolean = False
    Friend punt_fake As Boolean = False
    Friend clockRunning As Boolean = False
    Friend displayQBdeclareTOoption As Boolean = False
    ''' <summary>
    ''' The defensive gp fields start as "", while the OL gp fields further down start as "0". The
    ''' difference matters when they are converted to numbers: CInt("0") is 0, but CInt raises
    ''' InvalidCastException on an empty string. Val returns 0 for both.
    ''' </summary>
    Friend vDB1gp As String = ""
    Friend vDB2gp As String = ""
    Friend vDB3gp As String = ""
    Friend vDB4gp As String = ""
    Friend vDB5gp As String = ""
    Friend vDB6gp As String = ""
    Friend vLB1gp As String = ""
    Friend vLB2gp As String = ""
    Friend vLB3gp As String = ""
    Friend vLB4gp As String = ""
    Friend vLB5gp As String = ""
    Friend vLB6gp As String = ""
    Friend vDL1gp As String = ""
    Friend vDL2gp As String = ""
    Friend vDL3gp As String = ""
    Friend vDL4gp As String = ""
    Friend vDL5gp As String = ""
    Friend vDL6gp As String = ""
    Friend hDB1gp As String = ""
    Friend hDB2gp As String = ""
    Friend hDB3gp As String = ""
    Friend hDB4gp As String = ""
    Friend hDB5gp As String = ""
    Friend hDB6gp As String = ""
    Friend hLB1gp As String = ""
    Friend hLB2gp As String = ""
    Friend hLB3gp As String = ""
    Friend hLB4gp As String = ""
    Friend hLB5gp As String = ""
    Friend hLB6gp As String = ""
    Friend hDL1gp As String = ""
    Friend hDL2gp As String = ""
    ''' <summary>
    ''' The fake-punt fields are independent Booleans starting False, plus fakeTackleMan, which
    ''' starts as "".
    ''' </summary>
    Friend fakeTackleMan As String = ""
    Friend fakePuntRunFailWrap As Boolean = False
    Friend fakeRunTier2 As Boolean = False
    Friend fakeRunTier3 As Boolean = False
    Friend fakePuntPassSuccessAction As Boolean = False
    Friend fakePuntPassSuccess2 As Boolean = False
    Friend fakePuntPassSuccess3 As Boolean = False
    Friend fakePuntPassSuccess4 As Boolean = False
    Friend fakePuntPassBadINC As Boolean = False
    Friend fakePuntPassBadCOM As Boolean = False
    Friend fakePuntPassShort As Boolean = False
    Friend fakePuntPassBadINT As Boolean = False
    Friend fakeLength As Integer = 0
    Friend safemode As Boolean = False
    ''' <summary>
    ''' vhasfaked and hhasfaked are per-side flags, while puntPassAttempt, puntRunAttempt and the
    ''' fake action flags below are shared by both sides.
    ''' </summary>
    Friend vhasfaked As Boolean = False
    Friend hhasfaked As Boolean = False
    Friend puntPassAttempt As Boolean = False
    Friend puntRunAttempt As Boolean = False
    Friend puntfakerunaction As Boolean = False
    Friend puntfakepassaction As Boolean = False
    Friend fakePuntRunner As String = ""
    ''' <summary>
    ''' fumblereturner, fumbleReferrer and the later fumbleretainer are three separate Strings that
    ''' start as "". indexExists is a single shared Boolean.
    ''' </summary>
    Friend fumblereturner As String = ""
    Friend indexExists As Boolean = False
    Friend fumbleReferrer As String = ""
    Friend fumbleTier1 As Boolean = False
    Friend fumbleTier2 As Boolean = False
    Friend fumbleTierEnd As Boolean = False
    ''' <summary>
    ''' hDL3gp, hDL4gp, hDL5gp and hDL6gp are declared among the fumble fields instead of next to
    ''' hDL1gp and hDL2gp. Declaration order in a module has no effect, so they behave exactly like
    ''' the other gp Strings and start as "".
    ''' </summary>
    Friend hDL3gp As String = ""
    Friend pickupchance As Boolean = False
    Friend hDL4gp As String = ""
    Friend hiFumble As Boolean = False
    Friend battedCatch As Boolean = False
    ''' <summary>
    ''' wasbatted is an Integer and battedCatch is a Boolean. Both are independent of BattedINT
    ''' declared earlier.
    ''' </summary>
    Friend wasbatted As Integer = 0
    Friend hDL5gp As String = ""
    Friend hDL6gp As String = ""
    ''' <summary>
    ''' QB gp Strings exist for slots 1 to 4 per side and start as "", like the defensive gp fields,
    ''' not "0" like the OL ones.
    ''' </summary>
    Friend vQB1gp As String = ""
    Friend vQB2gp As String = ""
    Friend vQB3gp As String = ""
    Friend vQB4gp As String = ""
    Friend hQB1gp As String = ""
    Friend hQB2gp As String = ""
    Friend hQB3gp As String = ""
    Friend hQB4gp As String = ""
    ''' <summary>
    ''' Ten active Integers per side, for QB, RB, WR, OL, DB, LB, DL, PR, KR and K, all start at 0.
    ''' </summary>
    Friend vQBactive As Integer = 0
    Friend vRBactive As Integer = 0
    Friend vWRactive As Integer = 0
    Friend vOLactive As Integer = 0
    Friend vDBactive As Integer = 0
    Friend vLBactive As Integer = 0
    Friend vDLactive As Integer = 0
    Friend vPRactive As Integer = 0
    Friend vKRactive As Integer = 0
    Friend vKactive As Integer = 0
    Friend hQBactive As Integer = 0
    Friend hRBactive As Integer = 0
    Friend hWRactive As Integer = 0
    Friend hOLactive As Integer = 0
    Friend hDBactive As Integer = 0
    Friend hLBactive As Integer = 0
    Friend hDLactive As Integer = 0
    Friend hPRactive As Integer = 0
    Friend hKRactive As Integer = 0
    Friend hKactive As Integer = 0
    Friend xtest As Integer = 0
    ''' <summary>
    ''' Each passing slot has five counters, suffixed pc, pa, py, pt and pi. The v side covers
    ''' QB1–QB4, RB1–RB5, WR1–WR8 and K1–K5, 110 Integers in total, and the h block further down has
    ''' the same layout.
    ''' </summary>
    Friend vQB1pc As Integer = 0
    Friend vQB2pc As Integer = 0
    Friend vQB3pc As Integer = 0
    Friend vQB4pc As Integer = 0
    Friend vQB1pa As Integer = 0
    Friend vQB2pa As Integer = 0
    Friend vQB3pa As Integer = 0
    Friend vQB4pa As Integer = 0
    Friend vQB1py As Integer = 0
    Friend vQB2py As Integer = 0
    Friend vQB3py As Integer = 0
    Friend vQB4py As Integer = 0
    Friend vQB1pt As Integer = 0
    Friend vQB2pt As Integer = 0
    Friend vQB3pt As Integer = 0
    Friend vQB4pt As Integer = 0
    Friend vQB1pi As Integer = 0
    Friend vQB2pi As Integer = 0
    Friend vQB3pi As Integer = 0
    Friend vQB4pi As Integer = 0
    ''' <summary>
    ''' vRb1pc and vRB1pa differ in letter case only in the shared prefix. Because names are
    ''' case-insensitive, vRb1 and vRB1 are the same prefix, and the fields stay distinct only
    ''' through their suffixes.
    ''' </summary>
    Friend vRb1pc As Integer = 0
    Friend vRb2pc As Integer = 0
    Friend vRb3pc As Integer = 0
    Friend vRb4pc As Integer = 0
    Friend vRb5pc As Integer = 0
    Friend vRB1pa As Integer = 0
    Friend vRB2pa As Integer = 0
    Friend vRB3pa As Integer = 0
    Friend vRB4pa As Integer = 0
    Friend vRB5pa As Integer = 0
    Friend vRB1py As Integer = 0
    Friend vRB2py As Integer = 0
    Friend vRB3py As Integer = 0
    Friend vRB4py As Integer = 0
    Friend vRB5py As Integer = 0
    Friend vRB1pt As Integer = 0
    Friend vRB2pt As Integer = 0
    Friend vRB3pt As Integer = 0
    Friend vRB4pt As Integer = 0
    Friend vRB5pt As Integer = 0
    Friend vRB1pi As Integer = 0
    Friend vRB2pi As Integer = 0
    Friend vRB3pi As Integer = 0
    Friend vRB4pi As Integer = 0
    Friend vRB5pi As Integer = 0
    Friend vWR1pc As Integer = 0
    Friend vWR2pc As Integer = 0
    Friend vWR3pc As Integer = 0
    Friend vWR4pc As Integer = 0
    Friend vWR5pc As Integer = 0
    Friend vWR6pc As Integer = 0
    Friend vWR7pc As Integer = 0
    Friend vWR8pc As Integer = 0
    Friend vWR1pa As Integer = 0
    Friend vWR2pa As Integer = 0
    Friend vWR3pa As Integer = 0
    Friend vWR4pa As Integer = 0
    Friend vWR5pa As Integer = 0
    Friend vWR6pa As Integer = 0
    Friend vWR7pa As Integer = 0
    Friend vWR8pa As Integer = 0
    Friend vWR1py As Integer = 0
    Friend vWR2py As Integer = 0
    Friend vWR3py As Integer = 0
    Friend vWR4py As Integer = 0
    Friend vWR5py As Integer = 0
    Friend vWR6py As Integer = 0
    Friend vWR7py As Integer = 0
    Friend vWR8py As Integer = 0
    Friend vWR1pt As Integer = 0
    Friend vWR2pt As Integer = 0
    Friend vWR3pt As Integer = 0
    Friend vWR4pt As Integer = 0
    Friend vWR5pt As Integer = 0
    Friend vWR6pt As Integer = 0
    Friend vWR7pt As Integer = 0
    Friend vWR8pt As Integer = 0
    Friend vWR1pi As Integer = 0
    Friend vWR2pi As Integer = 0
    Friend vWR3pi As Integer = 0
    Friend vWR4pi As Integer = 0
    Friend vWR5pi As Integer = 0
    Friend vWR6pi As Integer = 0
    Friend vWR7pi As Integer = 0
    Friend vWR8pi As Integer = 0
    Friend vK1pc As Integer = 0
    Friend vK2pc As Integer = 0
    Friend vK3pc As Integer = 0
    Friend vK4pc As Integer = 0
    Friend vK5pc As Integer = 0
    Friend vK1pa As Integer = 0
    Friend vK2pa As Integer = 0
    Friend vK3pa As Integer = 0
    Friend vK4pa As Integer = 0
    Friend vK5pa As Integer = 0
    Friend vK1py As Integer = 0
    Friend vK2py As Integer = 0
    Friend vK3py As Integer = 0
    Friend vK4py As Integer = 0
    Friend vK5py As Integer = 0
    Friend vK1pt As Integer = 0
    Friend vK2pt As Integer = 0
    Friend vK3pt As Integer = 0
    Friend vK4pt As Integer = 0
    Friend vK5pt As Integer = 0
    Friend vK1pi As Integer = 0
    Friend vK2pi As Integer = 0
    Friend vK3pi As Integer = 0
    Friend vK4pi As Integer = 0
    Friend vK5pi As Integer = 0
    ''' <summary>
    ''' RB slots carry two four-counter sets: c, cy, ct and cf under the vRb prefix, and r, ry, rt
    ''' and rf under vRB. WR slots below carry the same two sets for WR1–WR8.
    ''' </summary>
    Friend vRb1c As Integer = 0
    Friend vRb2c As Integer = 0
    Friend vRb3c As Integer = 0
    Friend vRb4c As Integer = 0
    Friend vRb5c As Integer = 0
    Friend vRb1cy As Integer = 0
    Friend vRb2cy As Integer = 0
    Friend vRb3cy As Integer = 0
    Friend vRb4cy As Integer = 0
    Friend vRb5cy As Integer = 0
    Friend vRb1ct As Integer = 0
    Friend vRb2ct As Integer = 0
    Friend vRb3ct As Integer = 0
    Friend vRb4ct As Integer = 0
    Friend vRb5ct As Integer = 0
    Friend vRb1cf As Integer = 0
    Friend vRb2cf As Integer = 0
    Friend vRb3cf As Integer = 0
    Friend vRb4cf As Integer = 0
    Friend vRb5cf As Integer = 0
    Friend vRB1r As Integer = 0
    Friend vRB2r As Integer = 0
    Friend vRB3r As Integer = 0
    Friend vRB4r As Integer = 0
    Friend vRB5r As Integer = 0
    Friend vRB1ry As Integer = 0
    Friend vRB2ry As Integer = 0
    Friend vRB3ry As Integer = 0
    Friend vRB4ry As Integer = 0
    Friend vRB5ry As Integer = 0
    Friend vRB1rt As Integer = 0
    Friend vRB2rt As Integer = 0
    Friend vRB3rt As Integer = 0
    Friend vRB4rt As Integer = 0
    Friend vRB5rt As Integer = 0
    Friend vRB1rf As Integer = 0
    Friend vRB2rf As Integer = 0
    Friend vRB3rf As Integer = 0
    Friend vRB4rf As Integer = 0
    Friend vRB5rf As Integer = 0
    Friend vWR1c As Integer = 0
    Friend vWR2c As Integer = 0
    Friend vWR3c As Integer = 0
    Friend vWR4c As Integer = 0
    Friend vWR5c As Integer = 0
    Friend vWR6c As Integer = 0
    Friend vWR7c As Integer = 0
    Friend vWR8c As Integer = 0
    Friend vWR1cy As Integer = 0
    Friend vWR2cy As Integer = 0
    Friend vWR3cy As Integer = 0
    Friend vWR4cy As Integer = 0
    Friend vWR5cy As Integer = 0
    Friend vWR6cy As Integer = 0
    Friend vWR7cy As Integer = 0
    Friend vWR8cy As Integer = 0
    Friend vWR1ct As Integer = 0
    Friend vWR2ct As Integer = 0
    Friend vWR3ct As Integer = 0
    Friend vWR4ct As Integer = 0
    Friend vWR5ct As Integer = 0
    Friend vWR6ct As Integer = 0
    Friend vWR7ct As Integer = 0
    Friend vWR8ct As Integer = 0
    Friend vWR1cf As Integer = 0
    Friend vWR2cf As Integer = 0
    Friend vWR3cf As Integer = 0
    Friend vWR4cf As Integer = 0
    Friend vWR5cf As Integer = 0
    Friend vWR6cf As Integer = 0
    Friend vWR7cf As Integer = 0
    Friend vWR8cf As Integer = 0
    Friend vWR1r As Integer = 0
    Friend vWR2r As Integer = 0
    Friend vWR3r As Integer = 0
    Friend vWR4r As Integer = 0
    Friend vWR5r As Integer = 0
    Friend vWR6r As Integer = 0
    Friend vWR7r As Integer = 0
    Friend vWR8r As Integer = 0
    Friend vWR1ry As Integer = 0
    Friend vWR2ry As Integer = 0
    Friend vWR3ry As Integer = 0
    Friend vWR4ry As Integer = 0
    Friend vWR5ry As Integer = 0
    Friend vWR6ry As Integer = 0
    Friend vWR7ry As Integer = 0
    Friend vWR8ry As Integer = 0
    Friend vWR1rt As Integer = 0
    Friend vWR2rt As Integer = 0
    Friend vWR3rt As Integer = 0
    Friend vWR4rt As Integer = 0
    Friend vWR5rt As Integer = 0
    Friend vWR6rt As Integer = 0
    Friend vWR7rt As Integer = 0
    Friend vWR8rt As Integer = 0
    Friend vWR1rf As Integer = 0
    Friend vWR2rf As Integer = 0
    Friend vWR3rf As Integer = 0
    Friend vWR4rf As Integer = 0
    Friend vWR5rf As Integer = 0
    Friend vWR6rf As Integer = 0
    Friend vWR7rf As Integer = 0
    Friend vWR8rf As Integer = 0
    ''' <summary>
    ''' The punt fields per K slot are Plong and punty, both Integer, and Pavg, a Decimal. Pavg is
    ''' not recomputed when punty changes; it holds only what was last assigned.
    ''' </summary>
    Friend vK1Plong As Integer = 0
    Friend vK2Plong As Integer = 0
    Friend vK3Plong As Integer = 0
    Friend vK4Plong As Integer = 0
    Friend vK5Plong As Integer = 0
    Friend vK1punty As Integer = 0
    Friend vK2punty As Integer = 0
    Friend vK3punty As Integer = 0
    Friend vK4punty As Integer = 0
    Friend vK5punty As Integer = 0
    Friend vK1Pavg As Decimal = 0
    Friend vK2Pavg As Decimal = 0
    Friend vK3Pavg As Decimal = 0
    Friend vK4Pavg As Decimal = 0
    Friend vK5Pavg As Decimal = 0
    ''' <summary>
    ''' KO and TB are per-slot Integer counters for K1–K5, separate from the side totals vkoTOTAL
    ''' and vTBtotal.
    ''' </summary>
    Friend vK1KO As Integer = 0
    Friend vK2KO As Integer = 0
    Friend vK3KO As Integer = 0
    Friend vK4KO As Integer = 0
    Friend vK5KO As Integer = 0
    Friend vK1TB As Integer = 0
    Friend vK2TB As Integer = 0
    Friend vK3TB As Integer = 0
    Friend vK4TB As Integer = 0
    Friend vK5TB As Integer = 0
    ''' <summary>
    ''' Each defensive slot, DB1–DB6, LB1–LB6 and DL1–DL6, gets five counters: i, s, tfl, td and tk.
    ''' That is 90 Integers per side, all starting at 0.
    ''' </summary>
    Friend vDB1i As Integer = 0
    Friend vDB1s As Integer = 0
    Friend vDB1tfl As Integer = 0
    Friend vDB1td As Integer = 0
    Friend vDB1tk As Integer = 0
    Friend vDB2i As Integer = 0
    Friend vDB2s As Integer = 0
    Friend vDB2tfl As Integer = 0
    Friend vDB2td As Integer = 0
    Friend vDB2tk As Integer = 0
    Friend vDB3i As Integer = 0
    Friend vDB3s As Integer = 0
    Friend vDB3tfl As Integer = 0
    Friend vDB3td As Integer = 0
    Friend vDB3tk As Integer = 0
    Friend vDB4i As Integer = 0
    Friend vDB4s As Integer = 0
    Friend vDB4tfl As Integer = 0
    Friend vDB4td As Integer = 0
    Friend vDB4tk As Integer = 0
    Friend vDB5i As Integer = 0
    Friend vDB5s As Integer = 0
    Friend vDB5tfl As Integer = 0
    Friend vDB5td As Integer = 0
    Friend vDB5tk As Integer = 0
    Friend vDB6i As Integer = 0
    Friend vDB6s As Integer = 0
    Friend vDB6tfl As Integer = 0
    Friend vDB6td As Integer = 0
    Friend vDB6tk As Integer = 0
    Friend vLB1i As Integer = 0
    Friend vLB1s As Integer = 0
    Friend vLB1tfl As Integer = 0
    Friend vLB1td As Integer = 0
    Friend vLB1tk As Integer = 0
    Friend vLB2i As Integer = 0
    Friend vLB2s As Integer = 0
    Friend vLB2tfl As Integer = 0
    Friend vLB2td As Integer = 0
    Friend vLB2tk As Integer = 0
    Friend vLB3i As Integer = 0
    Friend vLB3s As Integer = 0
    Friend vLB3tfl As Integer = 0
    Friend vLB3td As Integer = 0
    Friend vLB3tk As Integer = 0
    Friend vLB4i As Integer = 0
    Friend vLB4s As Integer = 0
    Friend vLB4tfl As Integer = 0
    Friend vLB4td As Integer = 0
    Friend vLB4tk As Integer = 0
    Friend vLB5i As Integer = 0
    Friend vLB5s As Integer = 0
    Friend vLB5tfl As Integer = 0
    Friend vLB5td As Integer = 0
    Friend vLB5tk As Integer = 0
    Friend vLB6i As Integer = 0
    Friend vLB6s As Integer = 0
    Friend vLB6tfl As Integer = 0
    Friend vLB6td As Integer = 0
    Friend vLB6tk As Integer = 0
    Friend vDL1i As Integer = 0
    Friend vDL1s As Integer = 0
    Friend vDL1tfl As Integer = 0
    Friend vDL1td As Integer = 0
    Friend vDL1tk As Integer = 0
    Friend vDL2i As Integer = 0
    Friend vDL2s As Integer = 0
    Friend vDL2tfl As Integer = 0
    Friend vDL2td As Integer = 0
    Friend vDL2tk As Integer = 0
    Friend vDL3i As Integer = 0
    Friend vDL3s As Integer = 0
    Friend vDL3tfl As Integer = 0
    Friend vDL3td As Integer = 0
    Friend vDL3tk As Integer = 0
    Friend vDL4i As Integer = 0
    Friend vDL4s As Integer = 0
    Friend vDL4tfl As Integer = 0
    Friend vDL4td As Integer = 0
    Friend vDL4tk As Integer = 0
    Friend vDL5i As Integer = 0
    Friend vDL5s As Integer = 0
    Friend vDL5tfl As Integer = 0
    Friend vDL5td As Integer = 0
    Friend vDL5tk As Integer = 0
    Friend vDL6i As Integer = 0
    Friend vDL6s As Integer = 0
    Friend vDL6tfl As Integer = 0
    Friend vDL6td As Integer = 0
    Friend vDL6tk As Integer = 0
    ''' <summary>
    ''' Kick-return counters krn, kry, krt and krf exist for RB1–RB5, KR1–KR4, WR1–WR8 and DB1–DB6:
    ''' 23 slots and 92 Integers per side. The punt-return block after it uses the same slots with
    ''' prn, pry, prt and prf.
    ''' </summary>
    Friend vRB1krn As Integer = 0
    Friend vRB1kry As Integer = 0
    Friend vRB1krt As Integer = 0
    Friend vRB1krf As Integer = 0
    Friend vRB2krn As Integer = 0
    Friend vRB2kry As Integer = 0
    Friend vRB2krt As Integer = 0
    Friend vRB2krf As Integer = 0
    Friend vRB3krn As Integer = 0
    Friend vRB3kry As Integer = 0
    Friend vRB3krt As Integer = 0
    Friend vRB3krf As Integer = 0
    Friend vRB4krn As Integer = 0
    Friend vRB4kry As Integer = 0
    Friend vRB4krt As Integer = 0
    Friend vRB4krf As Integer = 0
    Friend vRB5krn As Integer = 0
    Friend vRB5kry As Integer = 0
    Friend vRB5krt As Integer = 0
    Friend vRB5krf As Integer = 0
    Friend vKR1krn As Integer = 0
    Friend vKR1kry As Integer = 0
    Friend vKR1krt As Integer = 0
    Friend vKR1krf As Integer = 0
    Friend vKR2krn As Integer = 0
    Friend vKR2kry As Integer = 0
    Friend vKR2krt As Integer = 0
    Friend vKR2krf As Integer = 0
    Friend vKR3krn As Integer = 0
    Friend vKR3kry As Integer = 0
    Friend vKR3krt As Integer = 0
    Friend vKR3krf As Integer = 0
    Friend vKR4krn As Integer = 0
    Friend vKR4kry As Integer = 0
    Friend vKR4krt As Integer = 0
    Friend vKR4krf As Integer = 0
    Friend vWR1krn As Integer = 0
    Friend vWR1kry As Integer = 0
    Friend vWR1krt As Integer = 0
    Friend vWR1krf As Integer = 0
    Friend vWR2krn As Integer = 0
    Friend vWR2kry As Integer = 0
    Friend vWR2krt As Integer = 0
    Friend vWR2krf As Integer = 0
    Friend vWR3krn As Integer = 0
    Friend vWR3kry As Integer = 0
    Friend vWR3krt As Integer = 0
    Friend vWR3krf As Integer = 0
    Friend vWR4krn As Integer = 0
    Friend vWR4kry As Integer = 0
    Friend vWR4krt As Integer = 0
    Friend vWR4krf As Integer = 0
    Friend vWR5krn As Integer = 0
    Friend vWR5kry As Integer = 0
    Friend vWR5krt As Integer = 0
    Friend vWR5krf As Integer = 0
    Friend vWR6krn As Integer = 0
    Friend vWR6kry As Integer = 0
    Friend vWR6krt As Integer = 0
    Friend vWR6krf As Integer = 0
    Friend vWR7krn As Integer = 0
    Friend vWR7kry As Integer = 0
    Friend vWR7krt As Integer = 0
    Friend vWR7krf As Integer = 0
    Friend vWR8krn As Integer = 0
    Friend vWR8kry As Integer = 0
    Friend vWR8krt As Integer = 0
    Friend vWR8krf As Integer = 0
    Friend vDB1krn As Integer = 0
    Friend vDB1kry As Integer = 0
    Friend vDB1krt As Integer = 0
    Friend vDB1krf As Integer = 0
    Friend vDB2krn As Integer = 0
    Friend vDB2kry As Integer = 0
    Friend vDB2krt As Integer = 0
    Friend vDB2krf As Integer = 0
    Friend vDB3krn As Integer = 0
    Friend vDB3kry As Integer = 0
    Friend vDB3krt As Integer = 0
    Friend vDB3krf As Integer = 0
    Friend vDB4krn As Integer = 0
    Friend vDB4kry As Integer = 0
    Friend vDB4krt As Integer = 0
    Friend vDB4krf As Integer = 0
    Friend vDB5krn As Integer = 0
    Friend vDB5kry As Integer = 0
    Friend vDB5krt As Integer = 0
    Friend vDB5krf As Integer = 0
    Friend vDB6krn As Integer = 0
    Friend vDB6kry As Integer = 0
    Friend vDB6krt As Integer = 0
    Friend vDB6krf As Integer = 0
    Friend vRB1prn As Integer = 0
    Friend vRB1pry As Integer = 0
    Friend vRB1prt As Integer = 0
    Friend vRB1prf As Integer = 0
    Friend vRB2prn As Integer = 0
    Friend vRB2pry As Integer = 0
    Friend vRB2prt As Integer = 0
    Friend vRB2prf As Integer = 0
    Friend vRB3prn As Integer = 0
    Friend vRB3pry As Integer = 0
    Friend vRB3prt As Integer = 0
    Friend vRB3prf As Integer = 0
    Friend vRB4prn As Integer = 0
    Friend vRB4pry As Integer = 0
    Friend vRB4prt As Integer = 0
    Friend vRB4prf As Integer = 0
    Friend vRB5prn As Integer = 0
    Friend vRB5pry As Integer = 0
    Friend vRB5prt As Integer = 0
    Friend vRB5prf As Integer = 0
    Friend vKR1prn As Integer = 0
    Friend vKR1pry As Integer = 0
    Friend vKR1prt As Integer = 0
    Friend vKR1prf As Integer = 0
    Friend vKR2prn As Integer = 0
    Friend vKR2pry As Integer = 0
    Friend vKR2prt As Integer = 0
    Friend vKR2prf As Integer = 0
    Friend vKR3prn As Integer = 0
    Friend vKR3pry As Integer = 0
    Friend vKR3prt As Integer = 0
    Friend vKR3prf As Integer = 0
    Friend vKR4prn As Integer = 0
    Friend vKR4pry As Integer = 0
    Friend vKR4prt As Integer = 0
    Friend vKR4prf As Integer = 0
    Friend vWR1prn As Integer = 0
    Friend vWR1pry As Integer = 0
    Friend vWR1prt As Integer = 0
    Friend vWR1prf As Integer = 0
    Friend vWR2prn As Integer = 0
    Friend vWR2pry As Integer = 0
    Friend vWR2prt As Integer = 0
    Friend vWR2prf As Integer = 0
    Friend vWR3prn As Integer = 0
    Friend vWR3pry As Integer = 0
    Friend vWR3prt As Integer = 0
    Friend vWR3prf As Integer = 0
    Friend vWR4prn As Integer = 0
    Friend vWR4pry As Integer = 0
    Friend vWR4prt As Integer = 0
    Friend vWR4prf As Integer = 0
    Friend vWR5prn As Integer = 0
    Friend vWR5pry As Integer = 0
    Friend vWR5prt As Integer = 0
    Friend vWR5prf As Integer = 0
    Friend vWR6prn As Integer = 0
    Friend vWR6pry As Integer = 0
    Friend vWR6prt As Integer = 0
    Friend vWR6prf As Integer = 0
    Friend vWR7prn As Integer = 0
    Friend vWR7pry As Integer = 0
    Friend vWR7prt As Integer = 0
    Friend vWR7prf As Integer = 0
    Friend vWR8prn As Integer = 0
    Friend vWR8pry As Integer = 0
    Friend vWR8prt As Integer = 0
    Friend vWR8prf As Integer = 0
    Friend vDB1prn As Integer = 0
    Friend vDB1pry As Integer = 0
    Friend vDB1prt As Integer = 0
    Friend vDB1prf As Integer = 0
    Friend vDB2prn As Integer = 0
    Friend vDB2pry As Integer = 0
    Friend vDB2prt As Integer = 0
    Friend vDB2prf As Integer = 0
    Friend vDB3prn As Integer = 0
    Friend vDB3pry As Integer = 0
    Friend vDB3prt As Integer = 0
    Friend vDB3prf As Integer = 0
    Friend vDB4prn As Integer = 0
    Friend vDB4pry As Integer = 0
    Friend vDB4prt As Integer = 0
    Friend vDB4prf As Integer = 0
    Friend vDB5prn As Integer = 0
    Friend vDB5pry As Integer = 0
    Friend vDB5prt As Integer = 0
    Friend vDB5prf As Integer = 0
    Friend vDB6prn As Integer = 0
    Friend vDB6pry As Integer = 0
    Friend vDB6prt As Integer = 0
    Friend vDB6prf As Integer = 0
    ''' <summary>
    ''' TBlocation, QLength and CrowdCount are unrelated Integer fields that start at 0.
    ''' </summary>
    Friend TBlocation As Integer = 0
    Friend QLength As Integer = 0
    Friend CrowdCount As Integer = 0
    ''' <summary>
    ''' crowdnoise starts True and crowdnoisepen starts at 5. crowdnoiseaction and noiseresult are
    ''' separate Booleans starting False.
    ''' </summary>
    Friend crowdnoise As Boolean = True
    Friend crowdnoisepen As Integer = 5
    Friend crowdnoiseaction As Boolean = False
    Friend referringButton As String = ""
    Friend noiseresult As Boolean = False
    ''' <summary>
    ''' Home passing counters mirror the visitor block above: pc, pa, py, pt and pi for QB1–QB4,
    ''' RB1–RB5, WR1–WR8 and K1–K5.
    ''' </summary>
    Friend hQB1pc As Integer = 0
    Friend hQB2pc As Integer = 0
    Friend hQB3pc As Integer = 0
    Friend hQB4pc As Integer = 0
    Friend hQB1pa As Integer = 0
    Friend hQB2pa As Integer = 0
    Friend hQB3pa As Integer = 0
    Friend hQB4pa As Integer = 0
    Friend hQB1py As Integer = 0
    Friend hQB2py As Integer = 0
    Friend hQB3py As Integer = 0
    Friend hQB4py As Integer = 0
    Friend hQB1pt As Integer = 0
    Friend hQB2pt As Integer = 0
    Friend hQB3pt As Integer = 0
    Friend hQB4pt As Integer = 0
    Friend hQB1pi As Integer = 0
    Friend hQB2pi As Integer = 0
    Friend hQB3pi As Integer = 0
    Friend hQB4pi As Integer = 0
    Friend hRb1pc As Integer = 0
    Friend hRb2pc As Integer = 0
    Friend hRb3pc As Integer = 0
    Friend hRb4pc As Integer = 0
    Friend hRb5pc As Integer = 0
    Friend hRB1pa As Integer = 0
    Friend hRB2pa As Integer = 0
    Friend hRB3pa As Integer = 0
    Friend hRB4pa As Integer = 0
    Friend hRB5pa As Integer = 0
    Friend hRB1py As Integer = 0
    Friend hRB2py As Integer = 0
    Friend hRB3py As Integer = 0
    Friend hRB4py As Integer = 0
    Friend hRB5py As Integer = 0
    Friend hRB1pt As Integer = 0
    Friend hRB2pt As Integer = 0
    Friend hRB3pt As Integer = 0
    Friend hRB4pt As Integer = 0
    Friend hRB5pt As Integer = 0
    Friend hRB1pi As Integer = 0
    Friend hRB2pi As Integer = 0
    Friend hRB3pi As Integer = 0
    Friend hRB4pi As Integer = 0
    Friend hRB5pi As Integer = 0
    Friend hWR1pc As Integer = 0
    Friend hWR2pc As Integer = 0
    Friend hWR3pc As Integer = 0
    Friend hWR4pc As Integer = 0
    Friend hWR5pc As Integer = 0
    Friend hWR6pc As Integer = 0
    Friend hWR7pc As Integer = 0
    Friend hWR8pc As Integer = 0
    Friend hWR1pa As Integer = 0
    Friend hWR2pa As Integer = 0
    Friend hWR3pa As Integer = 0
    Friend hWR4pa As Integer = 0
    Friend hWR5pa As Integer = 0
    Friend hWR6pa As Integer = 0
    Friend hWR7pa As Integer = 0
    Friend hWR8pa As Integer = 0
    Friend hWR1py As Integer = 0
    Friend hWR2py As Integer = 0
    Friend hWR3py As Integer = 0
    Friend hWR4py As Integer = 0
    Friend hWR5py As Integer = 0
    Friend hWR6py As Integer = 0
    Friend hWR7py As Integer = 0
    Friend hWR8py As Integer = 0
    Friend hWR1pt As Integer = 0
    Friend hWR2pt As Integer = 0
    Friend hWR3pt As Integer = 0
    Friend hWR4pt As Integer = 0
    Friend hWR5pt As Integer = 0
    Friend hWR6pt As Integer = 0
    Friend hWR7pt As Integer = 0
    Friend hWR8pt As Integer = 0
    Friend hWR1pi As Integer = 0
    Friend hWR2pi As Integer = 0
    Friend hWR3pi As Integer = 0
    Friend hWR4pi As Integer = 0
    Friend hWR5pi As Integer = 0
    Friend hWR6pi As Integer = 0
    Friend hWR7pi As Integer = 0
    Friend hWR8pi As Integer = 0
    Friend hK1pc As Integer = 0
    Friend hK2pc As Integer = 0
    Friend hK3pc As Integer = 0
    Friend hK4pc As Integer = 0
    Friend hK5pc As Integer = 0
    Friend hK1pa As Integer = 0
    Friend hK2pa As Integer = 0
    Friend hK3pa As Integer = 0
    Friend hK4pa As Integer = 0
    Friend hK5pa As Integer = 0
    Friend hK1py As Integer = 0
    Friend hK2py As Integer = 0
    Friend hK3py As Integer = 0
    Friend hK4py As Integer = 0
    Friend hK5py As Integer = 0
    Friend hK1pt As Integer = 0
    Friend hK2pt As Integer = 0
    Friend hK3pt As Integer = 0
    Friend hK4pt As Integer = 0
    Friend hK5pt As Integer = 0
    Friend hK1pi As Integer = 0
    Friend hK2pi As Integer = 0
    Friend hK3pi As Integer = 0
    Friend hK4pi As Integer = 0
    Friend hK5pi As Integer = 0
    Friend hRb1c As Integer = 0
    Friend hRb2c As Integer = 0
    Friend hRb3c As Integer = 0
    Friend hRb4c As Integer = 0
    Friend hRb5c As Integer = 0
    Friend hRb1cy As Integer = 0
    Friend hRb2cy As Integer = 0
    Friend hRb3cy As Integer = 0
    Friend hRb4cy As Integer = 0
    Friend hRb5cy As Integer = 0
    Friend hRb1ct As Integer = 0
    Friend hRb2ct As Integer = 0
    Friend hRb3ct As Integer = 0
    Friend hRb4ct As Integer = 0
    Friend hRb5ct As Integer = 0
    Friend hRb1cf As Integer = 0
    Friend hRb2cf As Integer = 0
    Friend hRb3cf As Integer = 0
    Friend hRb4cf As Integer = 0
    Friend hRb5cf As Integer = 0
    Friend hRB1r As Integer = 0
    Friend hRB2r As Integer = 0
    Friend hRB3r As Integer = 0
    Friend hRB4r As Integer = 0
    Friend hRB5r As Integer = 0
    Friend hRB1ry As Integer = 0
    Friend hRB2ry As Integer = 0
    Friend hRB3ry As Integer = 0
    Friend hRB4ry As Integer = 0
    Friend hRB5ry As Integer = 0
    Friend hRB1rt As Integer = 0
    Friend hRB2rt As Integer = 0
    Friend hRB3rt As Integer = 0
    Friend hRB4rt As Integer = 0
    Friend hRB5rt As Integer = 0
    Friend hRB1rf As Integer = 0
    Friend hRB2rf As Integer = 0
    Friend hRB3rf As Integer = 0
    Friend hRB4rf As Integer = 0
    Friend hRB5rf As Integer = 0
    Friend hWR1c As Integer = 0
    Friend hWR2c As Integer = 0
    Friend hWR3c As Integer = 0
    Friend hWR4c As Integer = 0
    Friend hWR5c As Integer = 0
    Friend hWR6c As Integer = 0
    Friend hWR7c As Integer = 0
    Friend hWR8c As Integer = 0
    Friend hWR1cy As Integer = 0
    Friend hWR2cy As Integer = 0
    Friend hWR3cy As Integer = 0
    Friend hWR4cy As Integer = 0
    Friend hWR5cy As Integer = 0
    Friend hWR6cy As Integer = 0
    Friend hWR7cy As Integer = 0
    Friend hWR8cy As Integer = 0
    Friend hWR1ct As Integer = 0
    Friend hWR2ct As Integer = 0
    Friend hWR3ct As Integer = 0
    Friend hWR4ct As Integer = 0
    Friend hWR5ct As Integer = 0
    Friend hWR6ct As Integer = 0
    Friend hWR7ct As Integer = 0
    Friend hWR8ct As Integer = 0
    Friend hWR1cf As Integer = 0
    Friend hWR2cf As Integer = 0
    Friend hWR3cf As Integer = 0
    Friend hWR4cf As Integer = 0
    Friend hWR5cf As Integer = 0
    Friend hWR6cf As Integer = 0
    Friend hWR7cf As Integer = 0
    Friend hWR8cf As Integer = 0
    Friend hWR1r As Integer = 0
    Friend hWR2r As Integer = 0
    Friend hWR3r As Integer = 0
    Friend hWR4r As Integer = 0
    Friend hWR5r As Integer = 0
    Friend hWR6r As Integer = 0
    Friend hWR7r As Integer = 0
    Friend hWR8r As Integer = 0
    Friend hWR1ry As Integer = 0
    Friend hWR2ry As Integer = 0
    Friend hWR3ry As Integer = 0
    Friend hWR4ry As Integer = 0
    Friend hWR5ry As Integer = 0
    Friend hWR6ry As Integer = 0
    Friend hWR7ry As Integer = 0
    Friend hWR8ry As Integer = 0
    Friend hWR1rt As Integer = 0
    Friend hWR2rt As Integer = 0
    Friend hWR3rt As Integer = 0
    Friend hWR4rt As Integer = 0
    Friend hWR5rt As Integer = 0
    Friend hWR6rt As Integer = 0
    Friend hWR7rt As Integer = 0
    Friend hWR8rt As Integer = 0
    Friend hWR1rf As Integer = 0
    Friend hWR2rf As Integer = 0
    Friend hWR3rf As Integer = 0
    Friend hWR4rf As Integer = 0
    Friend hWR5rf As Integer = 0
    Friend hWR6rf As Integer = 0
    Friend hWR7rf As Integer = 0
    Friend hWR8rf As Integer = 0
    ''' <summary>
    ''' Each OL slot from 1 to 8 has four Integer counters per side: PBg, PBb, RBg and RBb, 64
    ''' fields for both sides.
    ''' </summary>
    Friend vOL1PBg As Integer = 0
    Friend vOL1PBb As Integer = 0
    Friend vOL1RBg As Integer = 0
    Friend vOL1RBb As Integer = 0
    Friend vOL2PBg As Integer = 0
    Friend vOL2PBb As Integer = 0
    Friend vOL2RBg As Integer = 0
    Friend vOL2RBb As Integer = 0
    Friend vOL3PBg As Integer = 0
    Friend vOL3PBb As Integer = 0
    Friend vOL3RBg As Integer = 0
    Friend vOL3RBb As Integer = 0
    Friend vOL4PBg As Integer = 0
    Friend vOL4PBb As Integer = 0
    Friend vOL4RBg As Integer = 0
    Friend vOL4RBb As Integer = 0
    Friend vOL5PBg As Integer = 0
    Friend vOL5PBb As Integer = 0
    Friend vOL5RBg As Integer = 0
    Friend vOL5RBb As Integer = 0
    Friend vOL6PBg As Integer = 0
    Friend vOL6PBb As Integer = 0
    Friend vOL6RBg As Integer = 0
    Friend vOL6RBb As Integer = 0
    Friend vOL7PBg As Integer = 0
    Friend vOL7PBb As Integer = 0
    Friend vOL7RBg As Integer = 0
    Friend vOL7RBb As Integer = 0
    Friend vOL8PBg As Integer = 0
    Friend vOL8PBb As Integer = 0
    Friend vOL8RBg As Integer = 0
    Friend vOL8RBb As Integer = 0
    Friend hOL1PBg As Integer = 0
    Friend hOL1PBb As Integer = 0
    Friend hOL1RBg As Integer = 0
    Friend hOL1RBb As Integer = 0
    Friend hOL2PBg As Integer = 0
    Friend hOL2PBb As Integer = 0
    Friend hOL2RBg As Integer = 0
    Friend hOL2RBb As Integer = 0
    Friend hOL3PBg As Integer = 0
    Friend hOL3PBb As Integer = 0
    Friend hOL3RBg As Integer = 0
    Friend hOL3RBb As Integer = 0
    Friend hOL4PBg As Integer = 0
    Friend hOL4PBb As Integer = 0
    Friend hOL4RBg As Integer = 0
    Friend hOL4RBb As Integer = 0
    Friend hOL5PBg As Integer = 0
    Friend hOL5PBb As Integer = 0
    Friend hOL5RBg As Integer = 0
    Friend hOL5RBb As Integer = 0
    Friend hOL6PBg As Integer = 0
    Friend hOL6PBb As Integer = 0
    Friend hOL6RBg As Integer = 0
    Friend hOL6RBb As Integer = 0
    Friend hOL7PBg As Integer = 0
    Friend hOL7PBb As Integer = 0
    Friend hOL7RBg As Integer = 0
    Friend hOL7RBb As Integer = 0
    Friend hOL8PBg As Integer = 0
    Friend hOL8PBb As Integer = 0
    Friend hOL8RBg As Integer = 0
    Friend hOL8RBb As Integer = 0
    ''' <summary>
    ''' The OL gp fields start as the text "0", not "", so a numeric conversion of them succeeds
    ''' before any assignment.
    ''' </summary>
    Friend vOL1gp As String = "0"
    Friend vOL2gp As String = "0"
    Friend vOL3gp As String = "0"
    Friend vOL4gp As String = "0"
    Friend vOL5gp As String = "0"
    Friend vOL6gp As String = "0"
    Friend vOL7gp As String = "0"
    Friend vOL8gp As String = "0"
    Friend hOL1gp As String = "0"
    Friend hOL2gp As String = "0"
    Friend hOL3gp As String = "0"
    Friend hOL4gp As String = "0"
    Friend hOL5gp As String = "0"
    Friend hOL6gp As String = "0"
    Friend hOL7gp As String = "0"
    Friend hOL8gp As String = "0"
    ''' <summary>
    ''' Home punt, kickoff and defensive counters below follow the same per-slot layout as the
    ''' visitor fields, and no counter is shared between sides.
    ''' </summary>
    Friend hK1Plong As Integer = 0
    Friend hK2Plong As Integer = 0
    Friend hK3Plong As Integer = 0
    Friend hK4Plong As Integer = 0
    Friend hK5Plong As Integer = 0
    Friend hK1punty As Integer = 0
    Friend hK2punty As Integer = 0
    Friend hK3punty As Integer = 0
    Friend hK4punty As Integer = 0
    Friend hK5punty As Integer = 0
    Friend hK1Pavg As Decimal = 0
    Friend hK2Pavg As Decimal = 0
    Friend hK3Pavg As Decimal = 0
    Friend hK4Pavg As Decimal = 0
    Friend hK5Pavg As Decimal = 0
    Friend hK1KO As Integer = 0
    Friend hK2KO As Integer = 0
    Friend hK3KO As Integer = 0
    Friend hK4KO As Integer = 0
    Friend hK5KO As Integer = 0
    Friend hK1TB As Integer = 0
    Friend hK2TB As Integer = 0
    Friend hK3TB As Integer = 0
    Friend hK4TB As Integer = 0
    Friend hK5TB As Integer = 0
    Friend hDB1i As Integer = 0
    Friend hDB1s As Integer = 0
    Friend hDB1tfl As Integer = 0
    Friend hDB1td As Integer = 0
    Friend hDB1tk As Integer = 0
    Friend hDB2i As Integer = 0
    Friend hDB2s As Integer = 0
    Friend hDB2tfl As Integer = 0
    Friend hDB2td As Integer = 0
    Friend hDB2tk As Integer = 0
    Friend hDB3i As Integer = 0
    Friend hDB3s As Integer = 0
    Friend hDB3tfl As Integer = 0
    Friend hDB3td As Integer = 0
    Friend hDB3tk As Integer = 0
    Friend hDB4i As Integer = 0
    Friend hDB4s As Integer = 0
    Friend hDB4tfl As Integer = 0
    Friend hDB4td As Integer = 0
    Friend hDB4tk As Integer = 0
    Friend hDB5i As Integer = 0
    Friend hDB5s As Integer = 0
    Friend hDB5tfl As Integer = 0
    Friend hDB5td As Integer = 0
    Friend hDB5tk As Integer = 0
    Friend hDB6i As Integer = 0
    Friend hDB6s As Integer = 0
    Friend hDB6tfl As Integer = 0
    Friend hDB6td As Integer = 0
    Friend hDB6tk As Integer = 0
    Friend hLB1i As Integer = 0
    Friend hLB1s As Integer = 0
    Friend hLB1tfl As Integer = 0
    Friend hLB1td As Integer = 0
    Friend hLB1tk As Integer = 0
    Friend hLB2i As Integer = 0
    Friend hLB2s As Integer = 0
    Friend hLB2tfl As Integer = 0
    Friend hLB2td As Integer = 0
    Friend hLB2tk As Integer = 0
    Friend hLB3i As Integer = 0
    Friend hLB3s As Integer = 0
    Friend hLB3tfl As Integer = 0
    Friend hLB3td As Integer = 0
    Friend hLB3tk As Integer = 0
    Friend hLB4i As Integer = 0
    Friend hLB4s As Integer = 0
    Friend hLB4tfl As Integer = 0
    Friend hLB4td As Integer = 0
    Friend hLB4tk As Integer = 0
    Friend hLB5i As Integer = 0
    Friend hLB5s As Integer = 0
    Friend hLB5tfl As Integer = 0
    Friend hLB5td As Integer = 0
    Friend hLB5tk As Integer = 0
    Friend hLB6i As Integer = 0
    Friend hLB6s As Integer = 0
    Friend hLB6tfl As Integer = 0
    Friend hLB6td As Integer = 0
    Friend hLB6tk As Integer = 0
    Friend hDL1i As Integer = 0
    Friend hDL1s As Integer = 0
    Friend hDL1tfl As Integer = 0
    Friend hDL1td As Integer = 0
    Friend hDL1tk As Integer = 0
    Friend hDL2i As Integer = 0
    Friend hDL2s As Integer = 0
    Friend hDL2tfl As Integer = 0
    Friend hDL2td As Integer = 0
    Friend hDL2tk As Integer = 0
    Friend hDL3i As Integer = 0
    Friend hDL3s As Integer = 0
    Friend hDL3tfl As Integer = 0
    Friend hDL3td As Integer = 0
    Friend hDL3tk As Integer = 0
    Friend hDL4i As Integer = 0
    Friend hDL4s As Integer = 0
    Friend hDL4tfl As Integer = 0
    Friend hDL4td As Integer = 0
    Friend hDL4tk As Integer = 0
    Friend hDL5i As Integer = 0
    Friend hDL5s As Integer = 0
    Friend hDL5tfl As Integer = 0
    Friend hDL5td As Integer = 0
    Friend hDL5tk As Integer = 0
    Friend hDL6i As Integer = 0
    Friend hDL6s As Integer = 0
    Friend hDL6tfl As Integer = 0
    Friend hDL6td As Integer = 0
    Friend hDL6tk As Integer = 0
    Friend hRB1krn As Integer = 0
    Friend hRB1kry As Integer = 0
    Friend hRB1krt As Integer = 0
    Friend hRB1krf As Integer = 0
    Friend hRB2krn As Integer = 0
    Friend hRB2kry As Integer = 0
    Friend hRB2krt As Integer = 0
    Friend hRB2krf As Integer = 0
    Friend hRB3krn As Integer = 0
    Friend hRB3kry As Integer = 0
    Friend hRB3krt As Integer = 0
    Friend hRB3krf As Integer = 0
    Friend hRB4krn As Integer = 0
    Friend hRB4kry As Integer = 0
    Friend hRB4krt As Integer = 0
    Friend hRB4krf As Integer = 0
    Friend hRB5krn As Integer = 0
    Friend hRB5kry As Integer = 0
    Friend hRB5krt As Integer = 0
    Friend hRB5krf As Integer = 0
    Friend hKR1krn As Integer = 0
    Friend hKR1kry As Integer = 0
    Friend hKR1krt As Integer = 0
    Friend hKR1krf As Integer = 0
    Friend hKR2krn As Integer = 0
    Friend hKR2kry As Integer = 0
    Friend hKR2krt As Integer = 0
    Friend hKR2krf As Integer = 0
    Friend hKR3krn As Integer = 0
    Friend hKR3kry As Integer = 0
    Friend hKR3krt As Integer = 0
    Friend hKR3krf As Integer = 0
    Friend hKR4krn As Integer = 0
    Friend hKR4kry As Integer = 0
    Friend hKR4krt As Integer = 0
    Friend hKR4krf As Integer = 0
    Friend hWR1krn As Integer = 0
    Friend hWR1kry As Integer = 0
    Friend hWR1krt As Integer = 0
    Friend hWR1krf As Integer = 0
    Friend hWR2krn As Integer = 0
    Friend hWR2kry As Integer = 0
    Friend hWR2krt As Integer = 0
    Friend hWR2krf As Integer = 0
    Friend hWR3krn As Integer = 0
    Friend hWR3kry As Integer = 0
    Friend hWR3krt As Integer = 0
    Friend hWR3krf As Integer = 0
    Friend hWR4krn As Integer = 0
    Friend hWR4kry As Integer = 0
    Friend hWR4krt As Integer = 0
    Friend hWR4krf As Integer = 0
    Friend hWR5krn As Integer = 0
    Friend hWR5kry As Integer = 0
    Friend hWR5krt As Integer = 0
    Friend hWR5krf As Integer = 0
    Friend hWR6krn As Integer = 0
    Friend hWR6kry As Integer = 0
    Friend hWR6krt As Integer = 0
    Friend hWR6krf As Integer = 0
    Friend hWR7krn As Integer = 0
    Friend hWR7kry As Integer = 0
    Friend hWR7krt As Integer = 0
    Friend hWR7krf As Integer = 0
    Friend hWR8krn As Integer = 0
    Friend hWR8kry As Integer = 0
    Friend hWR8krt As Integer = 0
    Friend hWR8krf As Integer = 0
    Friend hDB1krn As Integer = 0
    Friend hDB1kry As Integer = 0
    Friend hDB1krt As Integer = 0
    Friend hDB1krf As Integer = 0
    Friend hDB2krn As Integer = 0
    Friend hDB2kry As Integer = 0
    Friend hDB2krt As Integer = 0
    Friend hDB2krf As Integer = 0
    Friend hDB3krn As Integer = 0
    Friend hDB3kry As Integer = 0
    Friend hDB3krt As Integer = 0
    Friend hDB3krf As Integer = 0
    Friend hDB4krn As Integer = 0
    Friend hDB4kry As Integer = 0
    Friend hDB4krt As Integer = 0
    Friend hDB4krf As Integer = 0
    Friend hDB5krn As Integer = 0
    Friend hDB5kry As Integer = 0
    Friend hDB5krt As Integer = 0
    Friend hDB5krf As Integer = 0
    Friend hDB6krn As Integer = 0
    Friend hDB6kry As Integer = 0
    Friend hDB6krt As Integer = 0
    Friend hDB6krf As Integer = 0
    Friend hRB1prn As Integer = 0
    Friend hRB1pry As Integer = 0
    Friend hRB1prt As Integer = 0
    Friend hRB1prf As Integer = 0
    Friend hRB2prn As Integer = 0
    Friend hRB2pry As Integer = 0
    Friend hRB2prt As Integer = 0
    Friend hRB2prf As Integer = 0
    Friend hRB3prn As Integer = 0
    Friend hRB3pry As Integer = 0
    Friend hRB3prt As Integer = 0
    Friend hRB3prf As Integer = 0
    Friend hRB4prn As Integer = 0
    Friend hRB4pry As Integer = 0
    Friend hRB4prt As Integer = 0
    Friend hRB4prf As Integer = 0
    Friend hRB5prn As Integer = 0
    Friend hRB5pry As Integer = 0
    Friend hRB5prt As Integer = 0
    Friend hRB5prf As Integer = 0
    Friend hKR1prn As Integer = 0
    Friend hKR1pry As Integer = 0
    Friend hKR1prt As Integer = 0
    Friend hKR1prf As Integer = 0
    Friend hKR2prn As Integer = 0
    Friend hKR2pry As Integer = 0
    Friend hKR2prt As Integer = 0
    Friend hKR2prf As Integer = 0
    Friend hKR3prn As Integer = 0
    Friend hKR3pry As Integer = 0
    Friend hKR3prt As Integer = 0
    Friend hKR3prf As Integer = 0
    Friend hKR4prn As Integer = 0
    Friend hKR4pry As Integer = 0
    Friend hKR4prt As Integer = 0
    Friend hKR4prf As Integer = 0
    Friend hWR1prn As Integer = 0
    Friend hWR1pry As Integer = 0
    Friend hWR1prt As Integer = 0
    Friend hWR1prf As Integer = 0
    Friend hWR2prn As Integer = 0
    Friend hWR2pry As Integer = 0
    Friend hWR2prt As Integer = 0
    Friend hWR2prf As Integer = 0
    Friend hWR3prn As Integer = 0
    Friend hWR3pry As Integer = 0
    Friend hWR3prt As Integer = 0
    Friend hWR3prf As Integer = 0
    Friend hWR4prn As Integer = 0
    Friend hWR4pry As Integer = 0
    Friend hWR4prt As Integer = 0
    Friend hWR4prf As Integer = 0
    Friend hWR5prn As Integer = 0
    Friend hWR5pry As Integer = 0
    Friend hWR5prt As Integer = 0
    Friend hWR5prf As Integer = 0
    Friend hWR6prn As Integer = 0
    Friend hWR6pry As Integer = 0
    Friend hWR6prt As Integer = 0
    Friend hWR6prf As Integer = 0
    Friend hWR7prn As Integer = 0
    Friend hWR7pry As Integer = 0
    Friend hWR7prt As Integer = 0
    Friend hWR7prf As Integer = 0
    Friend hWR8prn As Integer = 0
    Friend hWR8pry As Integer = 0
    Friend hWR8prt As Integer = 0
    Friend hWR8prf As Integer = 0
    Friend hDB1prn As Integer = 0
    Friend hDB1pry As Integer = 0
    Friend hDB1prt As Integer = 0
    Friend hDB1prf As Integer = 0
    Friend hDB2prn As Integer = 0
    Friend hDB2pry As Integer = 0
    Friend hDB2prt As Integer = 0
    Friend hDB2prf As Integer = 0
    Friend hDB3prn As Integer = 0
    Friend hDB3pry As Integer = 0
    Friend hDB3prt As Integer = 0
    Friend hDB3prf As Integer = 0
    Friend hDB4prn As Integer = 0
    Friend hDB4pry As Integer = 0
    Friend hDB4prt As Integer = 0
    Friend hDB4prf As Integer = 0
    Friend hDB5prn As Integer = 0
    Friend hDB5pry As Integer = 0
    Friend hDB5prt As Integer = 0
    Friend hDB5prf As Integer = 0
    Friend hDB6prn As Integer = 0
    Friend hDB6pry As Integer = 0
    Friend hDB6prt As Integer = 0
    Friend hDB6prf As Integer = 0
    ''' <summary>
    ''' KR_1 and KR_2 start as "", while their ratings start at 70. They are separate from KR1rat
    ''' and KR2rat near the end, which start at 18.
    ''' </summary>
    Friend KR_1 As String = ""
    Friend KR_2 As String = ""
    Friend KR_1rating As Integer = 70
    Friend KR_2rating As Integer = 70
    ''' <summary>
    ''' The four guide Strings, offense and defense for each side, start as "".
    ''' </summary>
    Friend voffenseguide As String = ""
    Friend vdefenseguide As String = ""
    Friend hoffenseguide As String = ""
    Friend hdefenseguide As String = ""
    Friend kickreturnfumloss As Integer = 0
    ''' <summary>
    ''' initialboxload starts True. kickreturnfumloss, declared just above, is an Integer that
    ''' starts at 0.
    ''' </summary>
    Friend initialboxload As Boolean = True
    ''' <summary>
    ''' ReverseTime, Run_remember and reverserunner start as False, 0 and "" respectively, and are
    ''' independent.
    ''' </summary>
    Friend ReverseTime As Boolean = False
    Friend Run_remember As Integer = 0
    Friend reverserunner As String = ""
    ''' <summary>
    ''' Per-slot injury flags on each side cover QB1–QB4, RB1–RB5, K1–K5, KR1–KR4, WR1–WR8, OL1–OL8,
    ''' DB1–DB6, LB1–LB6 and DL1–DL6, 52 Booleans per side. fumbleretainer sits between the two
    ''' sides but has nothing to do with them.
    ''' </summary>
    Friend vQB1injured As Boolean = False
    Friend vQB2injured As Boolean = False
    Friend vQB3injured As Boolean = False
    Friend vQB4injured As Boolean = False
    Friend vRB1injured As Boolean = False
    Friend vRB2injured As Boolean = False
    Friend vRB3injured As Boolean = False
    Friend vRB4injured As Boolean = False
    Friend vRB5injured As Boolean = False
    Friend vK1injured As Boolean = False
    Friend vK2injured As Boolean = False
    Friend vK3injured As Boolean = False
    Friend vK4injured As Boolean = False
    Friend vK5injured As Boolean = False
    Friend vKR1injured As Boolean = False
    Friend vKR2injured As Boolean = False
    Friend vKR3injured As Boolean = False
    Friend vKR4injured As Boolean = False
    Friend vWR1injured As Boolean = False
    Friend vWR2injured As Boolean = False
    Friend vWR3injured As Boolean = False
    Friend vWR4injured As Boolean = False
    Friend vWR5injured As Boolean = False
    Friend vWR6injured As Boolean = False
    Friend vWR7injured As Boolean = False
    Friend vWR8injured As Boolean = False
    Friend vOL1injured As Boolean = False
    Friend vOL2injured As Boolean = False
    Friend vOL3injured As Boolean = False
    Friend vOL4injured As Boolean = False
    Friend vOL5injured As Boolean = False
    Friend vOL6injured As Boolean = False
    Friend vOL7injured As Boolean = False
    Friend vOL8injured As Boolean = False
    Friend vDB1injured As Boolean = False
    Friend vDB2injured As Boolean = False
    Friend vDB3injured As Boolean = False
    Friend vDB4injured As Boolean = False
    Friend vDB5injured As Boolean = False
    Friend vDB6injured As Boolean = False
    Friend vLB1injured As Boolean = False
    Friend vLB2injured As Boolean = False
    Friend vLB3injured As Boolean = False
    Friend vLB4injured As Boolean = False
    Friend vLB5injured As Boolean = False
    Friend vLB6injured As Boolean = False
    Friend vDL1injured As Boolean = False
    Friend vDL2injured As Boolean = False
    Friend vDL3injured As Boolean = False
    Friend vDL4injured As Boolean = False
    Friend vDL5injured As Boolean = False
    Friend vDL6injured As Boolean = False
    Friend fumbleretainer As String = ""
    Friend hQB1injured As Boolean = False
    Friend hQB2injured As Boolean = False
    Friend hQB3injured As Boolean = False
    Friend hQB4injured As Boolean = False
    Friend hRB1injured As Boolean = False
    Friend hRB2injured As Boolean = False
    Friend hRB3injured As Boolean = False
    Friend hRB4injured As Boolean = False
    Friend hRB5injured As Boolean = False
    Friend hK1injured As Boolean = False
    Friend hK2injured As Boolean = False
    Friend hK3injured As Boolean = False
    Friend hK4injured As Boolean = False
    Friend hK5injured As Boolean = False
    Friend hKR1injured As Boolean = False
    Friend hKR2injured As Boolean = False
    Friend hKR3injured As Boolean = False
    Friend hKR4injured As Boolean = False
    Friend hWR1injured As Boolean = False
    Friend hWR2injured As Boolean = False
    Friend hWR3injured As Boolean = False
    Friend hWR4injured As Boolean = False
    Friend hWR5injured As Boolean = False
    Friend hWR6injured As Boolean = False
    Friend hWR7injured As Boolean = False
    Friend hWR8injured As Boolean = False
    Friend hOL1injured As Boolean = False
    Friend hOL2injured As Boolean = False
    Friend hOL3injured As Boolean = False
    Friend hOL4injured As Boolean = False
    Friend hOL5injured As Boolean = False
    Friend hOL6injured As Boolean = False
    Friend hOL7injured As Boolean = False
    Friend hOL8injured As Boolean = False
    Friend hDB1injured As Boolean = False
    Friend hDB2injured As Boolean = False
    Friend hDB3injured As Boolean = False
    Friend hDB4injured As Boolean = False
    Friend hDB5injured As Boolean = False
    Friend hDB6injured As Boolean = False
    Friend hLB1injured As Boolean = False
    Friend hLB2injured As Boolean = False
    Friend hLB3injured As Boolean = False
    Friend hLB4injured As Boolean = False
    Friend hLB5injured As Boolean = False
    Friend hLB6injured As Boolean = False
    Friend hDL1injured As Boolean = False
    Friend hDL2injured As Boolean = False
    Friend hDL3injured As Boolean = False
    Friend hDL4injured As Boolean = False
    Friend hDL5injured As Boolean = False
    Friend hDL6injured As Boolean = False
    ''' <summary>
    ''' activeOLineResult_global and activeOLiner_global are single Strings shared by both sides and
    ''' start as "".
    ''' </summary>
    Friend activeOLineResult_global As String = ""
    Friend activeOLiner_global As String = ""
    Friend vscore As Integer = 0
    Friend hscore As Integer = 0
    ''' <summary>
    ''' qtr starts at 4 rather than 1, Down at 1, Distance at 10 and BallOn at 50. Code that reads
    ''' these before assigning them gets these values, not zero.
    ''' </summary>
    Friend qtr As Integer = 4
    Friend Down As Integer = 1
    Friend Distance As Integer = 10
    Friend BallOn As Integer = 50
    ''' <summary>
    ''' vTOL and hTOL each start at 3, and nothing in the module limits them to a range.
    ''' </summary>
    Friend vTOL As Integer = 3
    Friend hTOL As Integer = 3
    Friend Time As String = "15:00"
    ''' <summary>
    ''' vcoordinateability and hcoordinateability both start True.
    ''' </summary>
    Friend vcoordinateability As Boolean = True
    Friend hcoordinateability As Boolean = True
    ''' <summary>
    ''' Fatigue counters per side cover QB pass and run for slots 1–4, RB1–RB5 and WR1–WR8, 21
    ''' Integers each. tackleris and runnerStyle are declared among them but are separate Strings.
    ''' </summary>
    Friend vQB1passfatigue As Integer = 0
    Friend vQB2passfatigue As Integer = 0
    Friend vQB3passfatigue As Integer = 0
    Friend vQB4passfatigue As Integer = 0
    Friend vQB1runfatigue As Integer = 0
    Friend vQB2runfatigue As Integer = 0
    Friend vQB3runfatigue As Integer = 0
    Friend vQB4runfatigue As Integer = 0
    Friend vRB1fatigue As Integer = 0
    Friend vRB2fatigue As Integer = 0
    Friend vRB3fatigue As Integer = 0
    Friend vRB4fatigue As Integer = 0
    Friend vRB5fatigue As Integer = 0
    Friend vWR1fatigue As Integer = 0
    Friend vWR2fatigue As Integer = 0
    Friend vWR3fatigue As Integer = 0
    Friend vWR4fatigue As Integer = 0
    Friend vWR5fatigue As Integer = 0
    Friend vWR6fatigue As Integer = 0
    Friend vWR7fatigue As Integer = 0
    Friend vWR8fatigue As Integer = 0
    Friend tackleris As String = ""
    Friend hQB1passfatigue As Integer = 0
    Friend hQB2passfatigue As Integer = 0
    Friend hQB3passfatigue As Integer = 0
    Friend hQB4passfatigue As Integer = 0
    Friend hQB1runfatigue As Integer = 0
    Friend runnerStyle As String = ""
    Friend hQB2runfatigue As Integer = 0
    Friend hQB3runfatigue As Integer = 0
    Friend hQB4runfatigue As Integer = 0
    Friend hRB1fatigue As Integer = 0
    Friend hRB2fatigue As Integer = 0
    Friend hRB3fatigue As Integer = 0
    Friend hRB4fatigue As Integer = 0
    Friend hRB5fatigue As Integer = 0
    Friend hWR1fatigue As Integer = 0
    Friend hWR2fatigue As Integer = 0
    Friend hWR3fatigue As Integer = 0
    Friend hWR4fatigue As Integer = 0
    Friend hWR5fatigue As Integer = 0
    Friend hWR6fatigue As Integer = 0
    Friend hWR7fatigue As Integer = 0
    Friend hWR8fatigue As Integer = 0
    ''' <summary>
    ''' The four Trader name Strings, safe and not-safe for each side, start as "".
    ''' </summary>
    Friend vTraderSafeName As String = ""
    Friend hTraderSafeName As String = ""
    Friend vTraderNotSafeName As String = ""
    Friend hTraderNotSafeName As String = ""
    ''' <summary>
    ''' Dice is one Random shared by every caller, so all draws come from a single sequence instead
    ''' of from several generators created close together, which with a time-based seed can repeat
    ''' numbers. Next(min, max) excludes max: Dice.Next(1, 7) returns 1 to 6, and Next(n) returns 0
    ''' to n - 1.
    ''' </summary>
    Friend Dice As New Random()
    ''' <summary>
    ''' squib, the noinjury counters, halfover, gameover, safetykick and qbkeeper are Integers
    ''' starting at 0, and XPattempt is a Boolean starting False.
    ''' </summary>
    Friend squib As Integer = 0
    Friend XPattempt As Boolean = False
    Friend vNoinjury As Integer = 0
    Friend hNoinjury As Integer = 0
    Friend halfover As Integer = 0
    Friend gameover As Integer = 0
    Friend safetykick As Integer = 0
    Friend qbkeeper As Integer = 0
    ''' <summary>
    ''' overtimeselection starts at 2, while the overtime possession and turn counters after it
    ''' start at 0.
    ''' </summary>
    Friend overtimeselection As Integer = 2
    Friend hotposs As Integer = 0
    Friend votposs As Integer = 0
    Friend otturn As Integer = 0
    ''' <summary>
    ''' First-down and third- and fourth-down counters come per side, with suffixes a and c for
    ''' third and fourth down, all starting at 0.
    ''' </summary>
    Friend vfirst As Integer = 0
    Friend hfirst As Integer = 0
    Friend vthirda As Integer = 0
    Friend hthirda As Integer = 0
    Friend vfourtha As Integer = 0
    Friend hfourtha As Integer = 0
    Friend vthirdc As Integer = 0
    Friend hthirdc As Integer = 0
    Friend vfourthc As Integer = 0
    Friend hfourthc As Integer = 0
    ''' <summary>
    ''' Each side has six Integer score fields: 1QS to 4QS, OQS and TQS. They are plain fields, so
    ''' TQS does not track the others automatically.
    ''' </summary>
    Friend v1QS As Integer = 0
    Friend v2QS As Integer = 0
    Friend v3QS As Integer = 0
    Friend v4QS As Integer = 0
    Friend vOQS As Integer = 0
    Friend vTQS As Integer = 0
    Friend h1QS As Integer = 0
    Friend h2QS As Integer = 0
    Friend h3QS As Integer = 0
    Friend h4QS As Integer = 0
    Friend hOQS As Integer = 0
    Friend hTQS As Integer = 0
    ''' <summary>
    ''' Turn, penalty-count, penalty-yard, time and long counters come in v/h pairs, all Integers
    ''' starting at 0.
    ''' </summary>
    Friend vturn As Integer = 0
    Friend hturn As Integer = 0
    Friend vpens As Integer = 0
    Friend vpenyds As Integer = 0
    Friend hpens As Integer = 0
    Friend hpenyds As Integer = 0
    Friend vtime As Integer = 0
    Friend htime As Integer = 0
    Friend vlong As Integer = 0
    Friend hlong As Integer = 0
    ''' <summary>
    ''' vpuntavg1 and hpuntavg1 are Decimals separate from vpuntavg and hpuntavg near the top.
    ''' Writing to one pair leaves the other unchanged.
    ''' </summary>
    Friend vpuntavg1 As Decimal = 0
    Friend hpuntavg1 As Decimal = 0
    Friend stopclockonob As Integer = 0
    Friend obrun As Integer = 0
    Friend endq As Integer = 0
    Friend yardpassed As Integer = 0
    Friend yardpassedno As Integer = 0
    Friend rbchancepass As Integer = 0
    Friend receptionpassed As Integer = 0
    ''' <summary>
    ''' exclamation starts as "." and userthoughts as a single space " ". Both are non-empty text
    ''' from the start, not empty strings.
    ''' </summary>
    Friend exclamation As String = "."
    Friend rerollhelper As Integer = 0
    Friend userthoughts As String = " "
    Friend archer As Integer = 0
    Friend neutralgamesite As Integer = 0
    ''' <summary>
    ''' vcontrol and hcontrol are Integers starting at 1. promptstatus starts as the text "none",
    ''' not as an empty string.
    ''' </summary>
    Friend vcontrol As Integer = 1
    Friend hcontrol As Integer = 1
    Friend promptstatus As String = "none"
    Friend defenseeffect As Integer = 0
    Friend canthisclockrun As Boolean = False
    Friend puntblockon As Boolean = False
    Friend puntawayfrom As Boolean = False
    Friend cpudtimeout As Integer = 0
    Friend defenseisset As Boolean = False
    Friend goingfortwo As Boolean = False
    ''' <summary>
    ''' vcpuotimecheck and hcpuotimecheck are declared As Object, so each holds a boxed Boolean
    ''' False at first and accepts a value of any type. Using one in an If converts it at run time,
    ''' which raises InvalidCastException if the value it holds cannot be converted to Boolean.
    ''' </summary>
    Friend vcpuotimecheck As Object = False
    Friend hcpuotimecheck As Object = False
    ''' <summary>
    ''' Each RB slot 1–5 has separate hot and cold flags per side. No declaration stops a slot from
    ''' being both hot and cold at once.
    ''' </summary>
    Friend vrb1hot As Boolean = False
    Friend vrb2hot As Boolean = False
    Friend vrb3hot As Boolean = False
    Friend vrb4hot As Boolean = False
    Friend vrb5hot As Boolean = False
    Friend hrb1hot As Boolean = False
    Friend hrb2hot As Boolean = False
    Friend hrb3hot As Boolean = False
    Friend hrb4hot As Boolean = False
    Friend hrb5hot As Boolean = False
    Friend vrb1cold As Boolean = False
    Friend vrb2cold As Boolean = False
    Friend vrb3cold As Boolean = False
    Friend vrb4cold As Boolean = False
    Friend vrb5cold As Boolean = False
    Friend hrb1cold As Boolean = False
    Friend hrb2cold As Boolean = False
    Friend hrb3cold As Boolean = False
    Friend hrb4cold As Boolean = False
    Friend hrb5cold As Boolean = False
    Friend vrepeatpers As Integer = 0
    Friend hrepeatpers As Integer = 0
    Friend gotime As Integer = 0
    ''' <summary>
    ''' vdefensecpucontrolled and hdefensecpucontrolled are Integers, independent of the Boolean
    ''' vdcontrol and hdcontrol near the top.
    ''' </summary>
    Friend vdefensecpucontrolled As Integer = 0
    Friend hdefensecpucontrolled As Integer = 0
    Friend vblowoutqb As Boolean = False
    Friend hblowoutqb As Boolean = False
    ''' <summary>
    ''' FGpercentage starts at 0 and is a different field from FGPercent near the top.
    ''' </summary>
    Friend FGpercentage As Integer = 0
    Friend resetvQB As Boolean = False
    Friend resethQB As Boolean = False
    ''' <summary>
    ''' The five redux flags are independent Booleans starting False.
    ''' </summary>
    Friend nextbuttonredux As Boolean = False
    Friend prepuntactionredux As Boolean = False
    Friend FGredux As Boolean = False
    Friend twoptDredux As Boolean = False
    Friend cpu2ptredux As Boolean = False
    ''' <summary>
    ''' Sack counters, n and y per slot, cover QB1–QB4, RB1–RB5 and WR1–WR8 on each side: 34
    ''' Integers per side.
    ''' </summary>
    Friend vQB1sackn As Integer = 0
    Friend vQB1sacky As Integer = 0
    Friend vQB2sackn As Integer = 0
    Friend vQB2sacky As Integer = 0
    Friend vQB3sackn As Integer = 0
    Friend vQB3sacky As Integer = 0
    Friend vQB4sackn As Integer = 0
    Friend vQB4sacky As Integer = 0
    Friend vRB1sackn As Integer = 0
    Friend vRB1sacky As Integer = 0
    Friend vRB2sackn As Integer = 0
    Friend vRB2sacky As Integer = 0
    Friend vRB3sackn As Integer = 0
    Friend vRB3sacky As Integer = 0
    Friend vRB4sackn As Integer = 0
    Friend vRB4sacky As Integer = 0
    Friend vRB5sackn As Integer = 0
    Friend vRB5sacky As Integer = 0
    Friend vWR1sackn As Integer = 0
    Friend vWR1sacky As Integer = 0
    Friend vWR2sackn As Integer = 0
    Friend vWR2sacky As Integer = 0
    Friend vWR3sackn As Integer = 0
    Friend vWR3sacky As Integer = 0
    Friend vWR4sackn As Integer = 0
    Friend vWR4sacky As Integer = 0
    Friend vWR5sackn As Integer = 0
    Friend vWR5sacky As Integer = 0
    Friend vWR6sackn As Integer = 0
    Friend vWR6sacky As Integer = 0
    Friend vWR7sackn As Integer = 0
    Friend vWR7sacky As Integer = 0
    Friend vWR8sackn As Integer = 0
    Friend vWR8sacky As Integer = 0
    Friend hQB1sackn As Integer = 0
    Friend hQB1sacky As Integer = 0
    Friend hQB2sackn As Integer = 0
    Friend hQB2sacky As Integer = 0
    Friend hQB3sackn As Integer = 0
    Friend hQB3sacky As Integer = 0
    Friend hQB4sackn As Integer = 0
    Friend hQB4sacky As Integer = 0
    Friend hRB1sackn As Integer = 0
    Friend hRB1sacky As Integer = 0
    Friend hRB2sackn As Integer = 0
    Friend hRB2sacky As Integer = 0
    Friend hRB3sackn As Integer = 0
    Friend hRB3sacky As Integer = 0
    Friend hRB4sackn As Integer = 0
    Friend hRB4sacky As Integer = 0
    Friend hRB5sackn As Integer = 0
    Friend hRB5sacky As Integer = 0
    Friend hWR1sackn As Integer = 0
    Friend hWR1sacky As Integer = 0
    Friend hWR2sackn As Integer = 0
    Friend hWR2sacky As Integer = 0
    Friend hWR3sackn As Integer = 0
    Friend hWR3sacky As Integer = 0
    Friend hWR4sackn As Integer = 0
    Friend hWR4sacky As Integer = 0
    Friend hWR5sackn As Integer = 0
    Friend hWR5sacky As Integer = 0
    Friend hWR6sackn As Integer = 0
    Friend hWR6sacky As Integer = 0
    Friend hWR7sackn As Integer = 0
    Friend hWR7sacky As Integer = 0
    Friend hWR8sackn As Integer = 0
    Friend hWR8sacky As Integer = 0
    ''' <summary>
    ''' vMADE, vMISSED, hMADE, hMISSED, vXPs and hXPs are Strings starting as "". They are separate
    ''' from the Integer attempt and made counters above.
    ''' </summary>
    Friend vMADE As String = ""
    Friend vMISSED As String = ""
    Friend hMADE As String = ""
    Friend hMISSED As String = ""
    Friend vXPs As String = ""
    Friend hXPs As String = ""
    ''' <summary>
    ''' The colour groups use r, g and b suffixes with values from 0 to 255. thirdbackactive starts
    ''' at 0, 250, 250 and namebackaccent at 0, 153, 153. If these are passed to Color.FromArgb, any
    ''' value outside 0–255 raises ArgumentException.
    ''' </summary>
    Friend thirdforeactiver As Integer = 0
    Friend thirdforeactiveg As Integer = 0
    Friend thirdforeactiveb As Integer = 0
    Friend thirdbackactiveR As Integer = 0
    Friend thirdbackactiveG As Integer = 250
    Friend thirdbackactiveB As Integer = 250
    Friend nameforeactiver As Integer = 255
    Friend nameforeactiveg As Integer = 255
    Friend nameforeactiveb As Integer = 255
    Friend namebackaccentR As Integer = 0
    Friend namebackaccentG As Integer = 153
    Friend namebackaccentB As Integer = 153
    Friend namebackactiver As Integer = 0
    Friend namebackactiveg As Integer = 0
    Friend namebackactiveb As Integer = 0
    Friend roadforeactiver As Integer = 0
    Friend roadforeactiveg As Integer = 0
    Friend roadforeactiveb As Integer = 0
    Friend roadbackactiver As Integer = 255
    Friend roadbackactiveg As Integer = 255
    Friend roadbackactiveb As Integer = 255
    Friend homeforeactiver As Integer = 255
    Friend homeforeactiveg As Integer = 255
    Friend homeforeactiveb As Integer = 255
    Friend homebackactiver As Integer = 0
    Friend homebackactiveg As Integer = 0
    Friend homebackactiveb As Integer = 0
    ''' <summary>
    ''' retractable and Domey are Integers that start at 0, separate from the Boolean dome and rdome
    ''' near the top.
    ''' </summary>
    Friend retractable As Integer = 0
    ''' <summary>
    ''' The four Creator flags start False, while vPreloadhelmet and hPreloadhelmet start True. The
    ''' prepath Strings start as "".
    ''' </summary>
    Friend CreatorVflip As Boolean = False
    Friend CreatorHflip As Boolean = False
    Friend CreatorVfromfile As Boolean = False
    Friend CreatorHfromfile As Boolean = False
    Friend vPreloadhelmet As Boolean = True
    Friend hPreloadhelmet As Boolean = True
    Friend vPrepath As String = ""
    Friend hPrepath As String = ""
    Friend Domey As Integer = 0
    ''' <summary>
    ''' youcanrun and the four timergoto flags are independent Booleans starting False.
    ''' </summary>
    Friend youcanrun As Boolean = False
    Friend timergotohoffense As Boolean = False
    Friend timergotovoffense As Boolean = False
    Friend timergotohspiketo As Boolean = False
    Friend timergotovspiketo As Boolean = False
    ''' <summary>
    ''' cpustopit is an Integer. The autopilot flags come per side for the two modes, plus the
    ''' shared autopilotactive, and all start False.
    ''' </summary>
    Friend cpustopit As Integer = 0
    Friend vdhoautopilot As Boolean = False
    Friend hdvoautopilot As Boolean = False
    Friend hkickoffautopilot As Boolean = False
    Friend vkickoffautopilot As Boolean = False
    Friend checkendhalfgamego As Boolean = False
    Friend checkendhalfgametogo As Boolean = False
    Friend autopilotactive As Boolean = False
    ''' <summary>
    ''' QB1xo and QB2xo both start as the one-character text "x".
    ''' </summary>
    Friend QB2xo As String = "x"
    Friend QB1xo As String = "x"
    ''' <summary>
    ''' The RB runrat fields are Decimal, starting at 3D, where the D suffix makes the literal a
    ''' Decimal. The WR rat fields are Integers starting at 6, so a fraction assigned to a WR field
    ''' is rounded, while the RB fields keep it.
    ''' </summary>
    Friend RB1runrat As Decimal = 3D
    Friend RB2runrat As Decimal = 3D
    Friend RB3runrat As Decimal = 3D
    Friend RB4runrat As Decimal = 3D
    Friend RB5runrat As Decimal = 3D
    Friend WR1rat As Integer = 6
    Friend WR2rat As Integer = 6
    Friend WR3rat As Integer = 6
    Friend WR4rat As Integer = 6
    Friend WR5rat As Integer = 6
    Friend WR6rat As Integer = 6
    ''' <summary>
    ''' QB1MOB, QB2MOB, Coachrat, Krat and Kperc start at 0, while KR1rat and KR2rat start at 18,
    ''' PR1rat and PR2rat at 3, and Prat at 36.
    ''' </summary>
    Friend QB1MOB As Integer = 0
    Friend QB2MOB As Integer = 0
    Friend Coachrat As Integer = 0
    Friend KR1rat As Integer = 18
    Friend KR2rat As Integer = 18
    Friend PR1rat As Integer = 3
    Friend PR2rat As Integer = 3
    Friend Krat As Integer = 0
    Friend Kperc As Integer = 0
    Friend Prat As Integer = 36
    ''' <summary>
    ''' Defensive ratings come in three per slot, intrat, tflrat and sacrat, for DB1–DB4, LB1–LB4
    ''' and DL1–DL4. That makes 36 Integers, each starting at 1 rather than 0, and only four slots
    ''' per group compared with six in the counter blocks.
    ''' </summary>
    Friend DB1intrat As Integer = 1
    Friend DB1tflrat As Integer = 1
    Friend DB1sacrat As Integer = 1
    Friend DB2intrat As Integer = 1
    Friend DB2tflrat As Integer = 1
    Friend DB2sacrat As Integer = 1
    Friend DB3intrat As Integer = 1
    Friend DB3tflrat As Integer = 1
    Friend DB3sacrat As Integer = 1
    Friend DB4intrat As Integer = 1
    Friend DB4tflrat As Integer = 1
    Friend DB4sacrat As Integer = 1
    Friend LB1intrat As Integer = 1
    Friend LB1tflrat As Integer = 1
    Friend LB1sacrat As Integer = 1
    Friend LB2intrat As Integer = 1
    Friend LB2tflrat As Integer = 1
    Friend LB2sacrat As Integer = 1
    Friend LB3intrat As Integer = 1
    Friend LB3tflrat As Integer = 1
    Friend LB3sacrat As Integer = 1
    Friend LB4intrat As Integer = 1
    Friend LB4tflrat As Integer = 1
    Friend LB4sacrat As Integer = 1
    Friend DL1intrat As Integer = 1
    Friend DL1tflrat As Integer = 1
    Friend DL1sacrat As Integer = 1
    Friend DL2intrat As Integer = 1
    Friend DL2tflrat As Integer = 1
    Friend DL2sacrat As Integer = 1
    Friend DL3intrat As Integer = 1
    Friend DL3tflrat As Integer = 1
    Friend DL3sacrat As Integer = 1
    Friend DL4intrat As Integer = 1
    Friend DL4tflrat As Integer = 1
    Friend DL4sacrat As Integer = 1
    ''' <summary>
    ''' Dyrating is a Decimal and Dprating an Integer, both starting at 0. showNEXT is a Boolean
    ''' that starts False.
    ''' </summary>
    Friend Dyrating As Decimal = 0
    Friend Dprating As Integer = 0
    Friend showNEXT As Boolean = False


End Module
