Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Four parallel arrays shared by Form1_Load and Button1_Click, indexed by setting number 0 to
    ''' 73. cut holds the key searched for. str holds the text between the previous value's comma
    ''' and that key. con holds the value text between the key and the next comma. tem holds the
    ''' text left after that comma. Button1_Click rebuilds the file from these arrays, so it depends
    ''' on Form1_Load having filled all 74 entries.
    ''' </summary>
    Dim con(), str(), tem(), cut() As String

    ''' <summary>
    ''' This reads game.lua once and fills 54 sliders with their labels and 20 text boxes, strictly
    ''' in the order of cut. There is no error handling, so the first missing key, non-numeric value
    ''' or out-of-range slider value stops the rest of the load.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '如果解压错路径
        If Dir(".\bindata\lua\game.lua") = "" Then
            ' Dir returns an empty string when nothing matches. The relative path is resolved
            ' against the process's current directory, not the folder of the executable, so the
            ' program has to be started with the game folder as its working directory.
            MsgBox("dgdata.zip尚未解压 或者 game.lua文件丢失,请重新确认", vbInformation, "出错")
            ' The Else branch is what keeps the parsing from running after the form has been asked
            ' to close.
            Me.Close()
        Else
            ' The file is only read here, so only read access is asked for: a read-only game.lua,
            ' or one the running game holds open for reading, still loads.
            Dim fs As New System.IO.FileStream(".\bindata\lua\game.lua", IO.FileMode.Open, IO.FileAccess.Read)
            ' StreamReader detects a byte order mark and otherwise decodes as UTF-8. The whole
            ' file lands in s as one string, and every later search works on this in-memory copy.
            Dim sr As System.IO.StreamReader
            sr = New System.IO.StreamReader(fs)
            Dim s As String
            s = sr.ReadToEnd()
            ' Closing the reader also closes fs, so the fs.Close that follows has nothing left to
            ' release. The file is free again before any parsing starts.
            sr.Close()

            fs.Close()



            ' The arrays hold indexes 0 to 100. Entries 0 to 73 are filled below: sliders from 0
            ' to 53 and text boxes from 54 to 73.
            ReDim con(100)
            ReDim str(100)
            ReDim tem(100)
            ' ReDim without Preserve discards earlier contents. This matters when Button2_Click
            ' calls this handler again after a restore, because every entry is then rebuilt from
            ' the restored file. For the same reason cut is refilled on each load even though its
            ' keys never change.
            ReDim cut(100)
            ' Each key includes " = ", so a match needs exactly one space on each side of the
            ' equals sign. "GruntKill=5" or "GruntKill  = 5" is not found and ends the load at
            ' that key.
            cut(0) = "DefaultHeroBuildRadius = "
            ' Index i feeds TrackBar(i + 1) and Label(2i + 1), so this key drives TrackBar2 and
            ' Label3, and its value is multiplied by 10 when loaded.
            cut(1) = "HeroKillPerLevel = "
            cut(2) = "HeroKillAssistPerLevel = "
            cut(3) = "StructureKill = "
            cut(4) = "GruntKill = "

            cut(5) = "FlagCapture = "
            ' From here on the keys are short words that repeat: "Normal = " appears at 7, 11, 13,
            ' 17, 19 and 26, "Low = " at 10, 16 and 25, "High = " at 12, 14, 18, 20 and 27, and
            ' "Rich = " at 15 and 21. Which file entry each index reads depends only on its
            ' position in this list. Inserting a key here without matching the file's order
            ' misplaces every later value.
            cut(6) = "Light = "
            cut(7) = "Normal = "
            cut(8) = "Mean = "
            cut(9) = "Draconic = "
            cut(10) = "Low = "

            ' "Normal = " again: this binds to the first match after the value read for index 10,
            ' not to the one at index 7.
            cut(11) = "Normal = "
            cut(12) = "High = "
            cut(13) = "Normal = "
            cut(14) = "High = "
            cut(15) = "Rich = "
            cut(16) = "Low = "

            cut(17) = "Normal = "
            ' The "Amount = " keys begin here. All twenty share one spelling, so position alone
            ' tells them apart.
            cut(18) = "High = "
            cut(19) = "Normal = "
            cut(20) = "High = "
            cut(21) = "Rich = "
            cut(22) = "Slow = "

            cut(23) = "Moderate = "
            cut(24) = "Fast = "
            cut(25) = "Low = "
            cut(26) = "Normal = "
            cut(27) = "High = "
            ' The named keys resume here. From index 28 to 53 each key is spelled out in full, but
            ' each is still searched only in the text after the value at index 27, so it must come
            ' later in the file than that value.
            cut(28) = "NonHeroKillExpMult = "

            cut(29) = "BountyMult = "
            cut(30) = "WarScorePerHeroLevel = "
            cut(31) = "SellMult = "
            cut(32) = "ShopDistance = "
            cut(33) = "DamagePercentForCredit = "
            cut(34) = "OverKill = "
            cut(35) = "DamageRangePercent = "
            cut(36) = "CharacterCorpseTime = "
            cut(37) = "CorpseDecayMult = "
            cut(38) = "ArmorMitigationRate = "
            cut(39) = "PortalExpMult = "
            cut(40) = "PortalGoldMult = "
            ' Indexes 39 to 53 are loaded without a scale factor, so their file values must be
            ' whole numbers within the slider ranges to show exactly.
            cut(41) = "Annihilator = "
            cut(42) = "Assasin = "
            cut(43) = "Completion = "
            cut(44) = "Crusher = "
            cut(45) = "Greedy = "
            ' The # is an ordinary character of the key. It must stand directly before MVP in the
            ' file for this index to match.
            cut(46) = "#MVP = "
            cut(47) = "Patriot = "
            cut(48) = "SiegeMaster = "
            cut(49) = "TeamPlayer = "
            cut(50) = "Unbreakable = "
            cut(51) = "Unstoppable = "
            cut(52) = "Winner = "
            ' This is the last slider key. Index 53 fills TrackBar54 and Label107, the highest
            ' label number that Button1_Click reads back.
            cut(53) = "WarMachine = "

            ' These are twenty identical keys, indexes 54 to 73. Each takes the next "Amount = "
            ' after the previous value, and TextBox n takes index n + 53. Adding or removing an
            ' "Amount = " entry anywhere before the last of these in the file shifts every later
            ' box by one.
            cut(54) = "Amount = "
            cut(55) = "Amount = "
            cut(56) = "Amount = "
            cut(57) = "Amount = "
            cut(58) = "Amount = "
            cut(59) = "Amount = "

            cut(60) = "Amount = "
            cut(61) = "Amount = "
            cut(62) = "Amount = "
            cut(63) = "Amount = "
            cut(64) = "Amount = "
            cut(65) = "Amount = "

            cut(66) = "Amount = "
            cut(67) = "Amount = "
            cut(68) = "Amount = "
            cut(69) = "Amount = "
            cut(70) = "Amount = "
            cut(71) = "Amount = "

            cut(72) = "Amount = "
            cut(73) = "Amount = "

            ' This keeps everything in the remaining text before the key. Splitting on the key
            ' string itself means a key only counts when it appears exactly as written in cut.
            str(0) = s.Split(New String() {cut(0)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            ' The value is the text after the first match of the key, up to the first comma. Split
            ' matches case-sensitively and has no word boundaries, so "Normal = " also matches the
            ' end of any longer name ending in those characters. If the key is absent, Split
            ' yields one element and (1) throws IndexOutOfRangeException. Load then stops part way
            ' and every later control keeps its designer value. If no comma follows, the value
            ' runs to the next match of the same key or to the end of the text. In the end-of-text
            ' case, the Substring start below falls one past the end and throws.
            con(0) = s.Split(New String() {cut(0)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            ' The next search starts just past this value: key position + key length + value
            ' length + 1, where the 1 steps over the comma. Example: if "DefaultHeroBuildRadius =
            ' " (25 characters) is found at 100 with value "300", the rest of the text starts at
            ' 100 + 25 + 3 + 1 = 129. Each key is looked for only in the text after the previous
            ' value. That is how repeated keys such as "Normal = " and "Amount = " land on
            ' successive entries, so the order of cut must match the order of the keys in the
            ' file.
            tem(0) = s.Substring(s.IndexOf(cut(0)) + cut(0).Length + (con(0)).Length + 1)

            ' Assigning a String to the Integer Value converts it with the current culture's
            ' number format. Non-numeric text throws InvalidCastException, and a number outside
            ' the slider's Minimum to Maximum throws ArgumentOutOfRangeException. Slider n shows
            ' index n - 1 and its label is Label(2n - 1); for example, index 28 goes to TrackBar29
            ' and Label57. game.lua writes decimals with a point whatever the user's locale, so
            ' that culture is the invariant one; the sliders' labels then show and save a point too.
            System.Threading.Thread.CurrentThread.CurrentCulture = System.Globalization.CultureInfo.InvariantCulture
            Me.TrackBar1.Value = con(0)

            ' The label gets the raw text, unscaled, exactly as it appears between " = " and the
            ' comma, including any stray spaces.
            Me.Label1.Text = con(0)

            ' From here every step repeats the same pattern on the previous remainder. Only the
            ' key, the scale factor and the target controls change.
            str(1) = tem(0).Split(New String() {cut(1)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            ' str entries are never read during loading. They exist only so Button1_Click can
            ' write back the untouched text between values.
            con(1) = tem(0).Split(New String() {cut(1)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            ' IndexOf searches the same remainder tem(0) that Split used, so for these plain keys
            ' both find the same first match. The start index then lands just after this value's
            ' comma.
            tem(1) = tem(0).Substring(tem(0).IndexOf(cut(1)) + cut(1).Length + (con(1)).Length + 1)

            ' A factor of 10 keeps one decimal place as an integer: "1.5" becomes 15. Finer
            ' fractions are rounded to the nearest integer with ties to even, so "0.25" gives 2.5
            ' and then 2. The label still shows the raw text, so the two can disagree.
            Me.TrackBar2.Value = con(1) * 10

            Me.Label3.Text = con(1)

            str(2) = tem(1).Split(New String() {cut(2)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(2) = tem(1).Split(New String() {cut(2)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(2) = tem(1).Substring(tem(1).IndexOf(cut(2)) + cut(2).Length + (con(2)).Length + 1)

            ' A factor of 100 keeps two decimal places: "0.35" becomes 35, and "0.125" gives 12.5,
            ' which rounds to 12.
            Me.TrackBar3.Value = con(2) * 100

            Me.Label5.Text = con(2)

            str(3) = tem(2).Split(New String() {cut(3)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(3) = tem(2).Split(New String() {cut(3)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(3) = tem(2).Substring(tem(2).IndexOf(cut(3)) + cut(3).Length + (con(3)).Length + 1)

            ' With no factor, the value must be whole to show exactly. "50.5" rounds to 50 (ties
            ' to even), while the label shows "50.5".
            Me.TrackBar4.Value = con(3)

            Me.Label7.Text = con(3)

            str(4) = tem(3).Split(New String() {cut(4)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(4) = tem(3).Split(New String() {cut(4)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(4) = tem(3).Substring(tem(3).IndexOf(cut(4)) + cut(4).Length + (con(4)).Length + 1)

            Me.TrackBar5.Value = con(4) * 10

            Me.Label9.Text = con(4)

            str(5) = tem(4).Split(New String() {cut(5)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(5) = tem(4).Split(New String() {cut(5)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(5) = tem(4).Substring(tem(4).IndexOf(cut(5)) + cut(5).Length + (con(5)).Length + 1)

            Me.TrackBar6.Value = con(5) * 10

            Me.Label11.Text = con(5)

            str(6) = tem(5).Split(New String() {cut(6)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(6) = tem(5).Split(New String() {cut(6)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(6) = tem(5).Substring(tem(5).IndexOf(cut(6)) + cut(6).Length + (con(6)).Length + 1)

            Me.TrackBar7.Value = con(6) * 10

            Me.Label13.Text = con(6)

            str(7) = tem(6).Split(New String() {cut(7)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(7) = tem(6).Split(New String() {cut(7)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(7) = tem(6).Substring(tem(6).IndexOf(cut(7)) + cut(7).Length + (con(7)).Length + 1)

            Me.TrackBar8.Value = con(7) * 10

            Me.Label15.Text = con(7)

            str(8) = tem(7).Split(New String() {cut(8)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(8) = tem(7).Split(New String() {cut(8)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(8) = tem(7).Substring(tem(7).IndexOf(cut(8)) + cut(8).Length + (con(8)).Length + 1)

            Me.TrackBar9.Value = con(8) * 10

            Me.Label17.Text = con(8)

            str(9) = tem(8).Split(New String() {cut(9)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(9) = tem(8).Split(New String() {cut(9)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(9) = tem(8).Substring(tem(8).IndexOf(cut(9)) + cut(9).Length + (con(9)).Length + 1)

            Me.TrackBar10.Value = con(9) * 10

            Me.Label19.Text = con(9)

            str(10) = tem(9).Split(New String() {cut(10)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(10) = tem(9).Split(New String() {cut(10)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(10) = tem(9).Substring(tem(9).IndexOf(cut(10)) + cut(10).Length + (con(10)).Length + 1)

            Me.TrackBar11.Value = con(10) * 10

            Me.Label21.Text = con(10)

            str(11) = tem(10).Split(New String() {cut(11)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            ' With tem(10) starting after the "Low = " value, Split finds the next "Normal = ". If
            ' that entry reads "Normal = 1.0,", con(11) becomes "1.0" and tem(11) starts after
            ' that comma, ready for the "High = " search.
            con(11) = tem(10).Split(New String() {cut(11)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(11) = tem(10).Substring(tem(10).IndexOf(cut(11)) + cut(11).Length + (con(11)).Length + 1)

            Me.TrackBar12.Value = con(11) * 10

            Me.Label23.Text = con(11)

            str(12) = tem(11).Split(New String() {cut(12)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(12) = tem(11).Split(New String() {cut(12)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(12) = tem(11).Substring(tem(11).IndexOf(cut(12)) + cut(12).Length + (con(12)).Length + 1)

            Me.TrackBar13.Value = con(12) * 10

            Me.Label25.Text = con(12)

            str(13) = tem(12).Split(New String() {cut(13)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(13) = tem(12).Split(New String() {cut(13)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(13) = tem(12).Substring(tem(12).IndexOf(cut(13)) + cut(13).Length + (con(13)).Length + 1)

            ' Indexes 13, 14 and 15 are unscaled, unlike the factor-10 slots before and after
            ' them. The Scroll handlers for TrackBar14 to TrackBar16 likewise show Value as is.
            Me.TrackBar14.Value = con(13)

            Me.Label27.Text = con(13)

            str(14) = tem(13).Split(New String() {cut(14)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(14) = tem(13).Split(New String() {cut(14)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(14) = tem(13).Substring(tem(13).IndexOf(cut(14)) + cut(14).Length + (con(14)).Length + 1)

            Me.TrackBar15.Value = con(14)

            Me.Label29.Text = con(14)

            str(15) = tem(14).Split(New String() {cut(15)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(15) = tem(14).Split(New String() {cut(15)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(15) = tem(14).Substring(tem(14).IndexOf(cut(15)) + cut(15).Length + (con(15)).Length + 1)

            Me.TrackBar16.Value = con(15)

            Me.Label31.Text = con(15)

            str(16) = tem(15).Split(New String() {cut(16)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(16) = tem(15).Split(New String() {cut(16)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(16) = tem(15).Substring(tem(15).IndexOf(cut(16)) + cut(16).Length + (con(16)).Length + 1)

            Me.TrackBar17.Value = con(16) * 10

            Me.Label33.Text = con(16)

            str(17) = tem(16).Split(New String() {cut(17)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(17) = tem(16).Split(New String() {cut(17)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(17) = tem(16).Substring(tem(16).IndexOf(cut(17)) + cut(17).Length + (con(17)).Length + 1)

            Me.TrackBar18.Value = con(17) * 10

            Me.Label35.Text = con(17)

            str(18) = tem(17).Split(New String() {cut(18)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(18) = tem(17).Split(New String() {cut(18)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(18) = tem(17).Substring(tem(17).IndexOf(cut(18)) + cut(18).Length + (con(18)).Length + 1)

            Me.TrackBar19.Value = con(18) * 10

            Me.Label37.Text = con(18)

            str(19) = tem(18).Split(New String() {cut(19)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(19) = tem(18).Split(New String() {cut(19)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(19) = tem(18).Substring(tem(18).IndexOf(cut(19)) + cut(19).Length + (con(19)).Length + 1)

            ' Indexes 19, 20 and 21 are whole-number slots again. They sit between the factor-10
            ' runs at 16 to 18 and 22 to 28.
            Me.TrackBar20.Value = con(19)

            Me.Label39.Text = con(19)

            str(20) = tem(19).Split(New String() {cut(20)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(20) = tem(19).Split(New String() {cut(20)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(20) = tem(19).Substring(tem(19).IndexOf(cut(20)) + cut(20).Length + (con(20)).Length + 1)

            Me.TrackBar21.Value = con(20)

            Me.Label41.Text = con(20)

            str(21) = tem(20).Split(New String() {cut(21)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(21) = tem(20).Split(New String() {cut(21)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(21) = tem(20).Substring(tem(20).IndexOf(cut(21)) + cut(21).Length + (con(21)).Length + 1)

            Me.TrackBar22.Value = con(21)

            Me.Label43.Text = con(21)

            str(22) = tem(21).Split(New String() {cut(22)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(22) = tem(21).Split(New String() {cut(22)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(22) = tem(21).Substring(tem(21).IndexOf(cut(22)) + cut(22).Length + (con(22)).Length + 1)

            Me.TrackBar23.Value = con(22) * 10

            Me.Label45.Text = con(22)

            str(23) = tem(22).Split(New String() {cut(23)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(23) = tem(22).Split(New String() {cut(23)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(23) = tem(22).Substring(tem(22).IndexOf(cut(23)) + cut(23).Length + (con(23)).Length + 1)

            Me.TrackBar24.Value = con(23) * 10

            Me.Label47.Text = con(23)

            str(24) = tem(23).Split(New String() {cut(24)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(24) = tem(23).Split(New String() {cut(24)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(24) = tem(23).Substring(tem(23).IndexOf(cut(24)) + cut(24).Length + (con(24)).Length + 1)

            Me.TrackBar25.Value = con(24) * 10

            Me.Label49.Text = con(24)

            str(25) = tem(24).Split(New String() {cut(25)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(25) = tem(24).Split(New String() {cut(25)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(25) = tem(24).Substring(tem(24).IndexOf(cut(25)) + cut(25).Length + (con(25)).Length + 1)

            Me.TrackBar26.Value = con(25) * 10

            Me.Label51.Text = con(25)

            str(26) = tem(25).Split(New String() {cut(26)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(26) = tem(25).Split(New String() {cut(26)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(26) = tem(25).Substring(tem(25).IndexOf(cut(26)) + cut(26).Length + (con(26)).Length + 1)

            Me.TrackBar27.Value = con(26) * 10

            Me.Label53.Text = con(26)

            str(27) = tem(26).Split(New String() {cut(27)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(27) = tem(26).Split(New String() {cut(27)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(27) = tem(26).Substring(tem(26).IndexOf(cut(27)) + cut(27).Length + (con(27)).Length + 1)

            Me.TrackBar28.Value = con(27) * 10

            Me.Label55.Text = con(27)

            str(28) = tem(27).Split(New String() {cut(28)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(28) = tem(27).Split(New String() {cut(28)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(28) = tem(27).Substring(tem(27).IndexOf(cut(28)) + cut(28).Length + (con(28)).Length + 1)

            Me.TrackBar29.Value = con(28) * 10

            Me.Label57.Text = con(28)

            str(29) = tem(28).Split(New String() {cut(29)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(29) = tem(28).Split(New String() {cut(29)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(29) = tem(28).Substring(tem(28).IndexOf(cut(29)) + cut(29).Length + (con(29)).Length + 1)

            ' A factor of 100 here: "1.25" becomes 125.
            Me.TrackBar30.Value = con(29) * 100

            Me.Label59.Text = con(29)

            str(30) = tem(29).Split(New String() {cut(30)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(30) = tem(29).Split(New String() {cut(30)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(30) = tem(29).Substring(tem(29).IndexOf(cut(30)) + cut(30).Length + (con(30)).Length + 1)

            ' Index 30 is unscaled between two factor-100 slots, and TrackBar31_Scroll shows Value
            ' without dividing. Index 32 below follows the same pattern.
            Me.TrackBar31.Value = con(30)

            Me.Label61.Text = con(30)

            str(31) = tem(30).Split(New String() {cut(31)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(31) = tem(30).Split(New String() {cut(31)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(31) = tem(30).Substring(tem(30).IndexOf(cut(31)) + cut(31).Length + (con(31)).Length + 1)

            Me.TrackBar32.Value = con(31) * 100

            Me.Label63.Text = con(31)

            str(32) = tem(31).Split(New String() {cut(32)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(32) = tem(31).Split(New String() {cut(32)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(32) = tem(31).Substring(tem(31).IndexOf(cut(32)) + cut(32).Length + (con(32)).Length + 1)

            Me.TrackBar33.Value = con(32)

            Me.Label65.Text = con(32)

            str(33) = tem(32).Split(New String() {cut(33)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(33) = tem(32).Split(New String() {cut(33)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(33) = tem(32).Substring(tem(32).IndexOf(cut(33)) + cut(33).Length + (con(33)).Length + 1)

            Me.TrackBar34.Value = con(33) * 100

            Me.Label67.Text = con(33)

            str(34) = tem(33).Split(New String() {cut(34)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(34) = tem(33).Split(New String() {cut(34)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(34) = tem(33).Substring(tem(33).IndexOf(cut(34)) + cut(34).Length + (con(34)).Length + 1)

            Me.TrackBar35.Value = con(34) * 100

            Me.Label69.Text = con(34)

            str(35) = tem(34).Split(New String() {cut(35)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(35) = tem(34).Split(New String() {cut(35)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(35) = tem(34).Substring(tem(34).IndexOf(cut(35)) + cut(35).Length + (con(35)).Length + 1)

            Me.TrackBar36.Value = con(35) * 100

            Me.Label71.Text = con(35)

            str(36) = tem(35).Split(New String() {cut(36)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(36) = tem(35).Split(New String() {cut(36)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(36) = tem(35).Substring(tem(35).IndexOf(cut(36)) + cut(36).Length + (con(36)).Length + 1)

            ' Index 36 is unscaled while its neighbours use 100, so TrackBar37 holds the file
            ' value directly.
            Me.TrackBar37.Value = con(36)

            Me.Label73.Text = con(36)

            str(37) = tem(36).Split(New String() {cut(37)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(37) = tem(36).Split(New String() {cut(37)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(37) = tem(36).Substring(tem(36).IndexOf(cut(37)) + cut(37).Length + (con(37)).Length + 1)

            Me.TrackBar38.Value = con(37) * 100

            Me.Label75.Text = con(37)

            str(38) = tem(37).Split(New String() {cut(38)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(38) = tem(37).Split(New String() {cut(38)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(38) = tem(37).Substring(tem(37).IndexOf(cut(38)) + cut(38).Length + (con(38)).Length + 1)

            ' A factor of 10000 keeps four decimal places: "0.0625" becomes 625. A value of 1
            ' needs a Maximum of at least 10000.
            Me.TrackBar39.Value = con(38) * 10000

            ' Label77 keeps the file's own text until TrackBar39 is moved. Only then does the
            ' Scroll handler replace it with Value divided by 10000.
            Me.Label77.Text = con(38)

            str(39) = tem(38).Split(New String() {cut(39)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(39) = tem(38).Split(New String() {cut(39)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(39) = tem(38).Substring(tem(38).IndexOf(cut(39)) + cut(39).Length + (con(39)).Length + 1)

            ' From index 39 to 53 every value loads unscaled. Each is paired with a Scroll handler
            ' that copies Value straight into the label.
            Me.TrackBar40.Value = con(39)

            Me.Label79.Text = con(39)

            str(40) = tem(39).Split(New String() {cut(40)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(40) = tem(39).Split(New String() {cut(40)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(40) = tem(39).Substring(tem(39).IndexOf(cut(40)) + cut(40).Length + (con(40)).Length + 1)

            Me.TrackBar41.Value = con(40)

            Me.Label81.Text = con(40)

            str(41) = tem(40).Split(New String() {cut(41)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(41) = tem(40).Split(New String() {cut(41)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(41) = tem(40).Substring(tem(40).IndexOf(cut(41)) + cut(41).Length + (con(41)).Length + 1)

            Me.TrackBar42.Value = con(41)

            Me.Label83.Text = con(41)

            str(42) = tem(41).Split(New String() {cut(42)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(42) = tem(41).Split(New String() {cut(42)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(42) = tem(41).Substring(tem(41).IndexOf(cut(42)) + cut(42).Length + (con(42)).Length + 1)

            Me.TrackBar43.Value = con(42)

            Me.Label85.Text = con(42)

            str(43) = tem(42).Split(New String() {cut(43)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(43) = tem(42).Split(New String() {cut(43)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(43) = tem(42).Substring(tem(42).IndexOf(cut(43)) + cut(43).Length + (con(43)).Length + 1)

            Me.TrackBar44.Value = con(43)

            Me.Label87.Text = con(43)

            str(44) = tem(43).Split(New String() {cut(44)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(44) = tem(43).Split(New String() {cut(44)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(44) = tem(43).Substring(tem(43).IndexOf(cut(44)) + cut(44).Length + (con(44)).Length + 1)

            Me.TrackBar45.Value = con(44)

            Me.Label89.Text = con(44)

            str(45) = tem(44).Split(New String() {cut(45)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(45) = tem(44).Split(New String() {cut(45)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(45) = tem(44).Substring(tem(44).IndexOf(cut(45)) + cut(45).Length + (con(45)).Length + 1)

            Me.TrackBar46.Value = con(45)

            Me.Label91.Text = con(45)

            str(46) = tem(45).Split(New String() {cut(46)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(46) = tem(45).Split(New String() {cut(46)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(46) = tem(45).Substring(tem(45).IndexOf(cut(46)) + cut(46).Length + (con(46)).Length + 1)

            Me.TrackBar47.Value = con(46)

            Me.Label93.Text = con(46)

            str(47) = tem(46).Split(New String() {cut(47)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(47) = tem(46).Split(New String() {cut(47)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(47) = tem(46).Substring(tem(46).IndexOf(cut(47)) + cut(47).Length + (con(47)).Length + 1)

            Me.TrackBar48.Value = con(47)

            Me.Label95.Text = con(47)

            str(48) = tem(47).Split(New String() {cut(48)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(48) = tem(47).Split(New String() {cut(48)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(48) = tem(47).Substring(tem(47).IndexOf(cut(48)) + cut(48).Length + (con(48)).Length + 1)

            Me.TrackBar49.Value = con(48)

            Me.Label97.Text = con(48)

            str(49) = tem(48).Split(New String() {cut(49)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(49) = tem(48).Split(New String() {cut(49)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(49) = tem(48).Substring(tem(48).IndexOf(cut(49)) + cut(49).Length + (con(49)).Length + 1)

            Me.TrackBar50.Value = con(49)

            Me.Label99.Text = con(49)

            str(50) = tem(49).Split(New String() {cut(50)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(50) = tem(49).Split(New String() {cut(50)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(50) = tem(49).Substring(tem(49).IndexOf(cut(50)) + cut(50).Length + (con(50)).Length + 1)

            Me.TrackBar51.Value = con(50)

            Me.Label101.Text = con(50)

            str(51) = tem(50).Split(New String() {cut(51)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(51) = tem(50).Split(New String() {cut(51)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(51) = tem(50).Substring(tem(50).IndexOf(cut(51)) + cut(51).Length + (con(51)).Length + 1)

            Me.TrackBar52.Value = con(51)

            Me.Label103.Text = con(51)

            str(52) = tem(51).Split(New String() {cut(52)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(52) = tem(51).Split(New String() {cut(52)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(52) = tem(51).Substring(tem(51).IndexOf(cut(52)) + cut(52).Length + (con(52)).Length + 1)

            Me.TrackBar53.Value = con(52)

            Me.Label105.Text = con(52)

            str(53) = tem(52).Split(New String() {cut(53)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(53) = tem(52).Split(New String() {cut(53)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(53) = tem(52).Substring(tem(52).IndexOf(cut(53)) + cut(53).Length + (con(53)).Length + 1)

            Me.TrackBar54.Value = con(53)

            Me.Label107.Text = con(53)

            ' From here values go to text boxes instead of sliders. No number conversion happens,
            ' so any text is accepted and the culture set above plays no part.
            str(54) = tem(53).Split(New String() {cut(54)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(54) = tem(53).Split(New String() {cut(54)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            ' tem(54) to tem(72) advance past each "Amount = " value exactly as for the sliders.
            ' con keeps the untrimmed text, brace and spaces included, because Button1_Click puts
            ' the box text back inside it.
            tem(54) = tem(53).Substring(tem(53).IndexOf(cut(54)) + cut(54).Length + (con(54)).Length + 1)


            ' The value runs to the next comma, so a final "Amount" inside braces brings the brace
            ' with it: "Amount = 5 }," captures "5 }", which becomes "5". Only "}" and spaces are
            ' removed; tabs or line breaks inside the captured text stay in the box.
            Me.TextBox1.Text = con(54).Replace("}", "")
            ' This runs on the already trimmed text, so the box ends up without braces and without
            ' spaces.
            Me.TextBox1.Text = Me.TextBox1.Text.Replace(" ", "")

            ' Each of the following "Amount = " searches starts in the previous remainder. If
            ' fewer than twenty remain after the value of index 53, the (1) index throws, and the
            ' remaining boxes keep their designer text.
            str(55) = tem(54).Split(New String() {cut(55)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(55) = tem(54).Split(New String() {cut(55)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(55) = tem(54).Substring(tem(54).IndexOf(cut(55)) + cut(55).Length + (con(55)).Length + 1)


            Me.TextBox2.Text = con(55).Replace("}", "")
            Me.TextBox2.Text = Me.TextBox2.Text.Replace(" ", "")

            str(56) = tem(55).Split(New String() {cut(56)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(56) = tem(55).Split(New String() {cut(56)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(56) = tem(55).Substring(tem(55).IndexOf(cut(56)) + cut(56).Length + (con(56)).Length + 1)


            Me.TextBox3.Text = con(56).Replace("}", "")
            Me.TextBox3.Text = Me.TextBox3.Text.Replace(" ", "")


            str(57) = tem(56).Split(New String() {cut(57)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(57) = tem(56).Split(New String() {cut(57)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(57) = tem(56).Substring(tem(56).IndexOf(cut(57)) + cut(57).Length + (con(57)).Length + 1)


            Me.TextBox4.Text = con(57).Replace("}", "")
            Me.TextBox4.Text = Me.TextBox4.Text.Replace(" ", "")

            str(58) = tem(57).Split(New String() {cut(58)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(58) = tem(57).Split(New String() {cut(58)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(58) = tem(57).Substring(tem(57).IndexOf(cut(58)) + cut(58).Length + (con(58)).Length + 1)


            Me.TextBox5.Text = con(58).Replace("}", "")
            Me.TextBox5.Text = Me.TextBox5.Text.Replace(" ", "")

            str(59) = tem(58).Split(New String() {cut(59)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(59) = tem(58).Split(New String() {cut(59)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(59) = tem(58).Substring(tem(58).IndexOf(cut(59)) + cut(59).Length + (con(59)).Length + 1)


            Me.TextBox6.Text = con(59).Replace("}", "")
            Me.TextBox6.Text = Me.TextBox6.Text.Replace(" ", "")

            str(60) = tem(59).Split(New String() {cut(60)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(60) = tem(59).Split(New String() {cut(60)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(60) = tem(59).Substring(tem(59).IndexOf(cut(60)) + cut(60).Length + (con(60)).Length + 1)


            Me.TextBox7.Text = con(60).Replace("}", "")
            Me.TextBox7.Text = Me.TextBox7.Text.Replace(" ", "")

            str(61) = tem(60).Split(New String() {cut(61)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(61) = tem(60).Split(New String() {cut(61)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(61) = tem(60).Substring(tem(60).IndexOf(cut(61)) + cut(61).Length + (con(61)).Length + 1)


            Me.TextBox8.Text = con(61).Replace("}", "")
            Me.TextBox8.Text = Me.TextBox8.Text.Replace(" ", "")

            str(62) = tem(61).Split(New String() {cut(62)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(62) = tem(61).Split(New String() {cut(62)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(62) = tem(61).Substring(tem(61).IndexOf(cut(62)) + cut(62).Length + (con(62)).Length + 1)


            Me.TextBox9.Text = con(62).Replace("}", "")
            Me.TextBox9.Text = Me.TextBox9.Text.Replace(" ", "")

            str(63) = tem(62).Split(New String() {cut(63)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(63) = tem(62).Split(New String() {cut(63)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(63) = tem(62).Substring(tem(62).IndexOf(cut(63)) + cut(63).Length + (con(63)).Length + 1)


            Me.TextBox10.Text = con(63).Replace("}", "")
            Me.TextBox10.Text = Me.TextBox10.Text.Replace(" ", "")

            str(64) = tem(63).Split(New String() {cut(64)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(64) = tem(63).Split(New String() {cut(64)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(64) = tem(63).Substring(tem(63).IndexOf(cut(64)) + cut(64).Length + (con(64)).Length + 1)


            Me.TextBox11.Text = con(64).Replace("}", "")
            Me.TextBox11.Text = Me.TextBox11.Text.Replace(" ", "")

            str(65) = tem(64).Split(New String() {cut(65)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(65) = tem(64).Split(New String() {cut(65)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(65) = tem(64).Substring(tem(64).IndexOf(cut(65)) + cut(65).Length + (con(65)).Length + 1)


            Me.TextBox12.Text = con(65).Replace("}", "")
            Me.TextBox12.Text = Me.TextBox12.Text.Replace(" ", "")

            str(66) = tem(65).Split(New String() {cut(66)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(66) = tem(65).Split(New String() {cut(66)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(66) = tem(65).Substring(tem(65).IndexOf(cut(66)) + cut(66).Length + (con(66)).Length + 1)


            Me.TextBox13.Text = con(66).Replace("}", "")
            Me.TextBox13.Text = Me.TextBox13.Text.Replace(" ", "")

            str(67) = tem(66).Split(New String() {cut(67)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(67) = tem(66).Split(New String() {cut(67)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(67) = tem(66).Substring(tem(66).IndexOf(cut(67)) + cut(67).Length + (con(67)).Length + 1)


            Me.TextBox14.Text = con(67).Replace("}", "")
            Me.TextBox14.Text = Me.TextBox14.Text.Replace(" ", "")

            str(68) = tem(67).Split(New String() {cut(68)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(68) = tem(67).Split(New String() {cut(68)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(68) = tem(67).Substring(tem(67).IndexOf(cut(68)) + cut(68).Length + (con(68)).Length + 1)


            Me.TextBox15.Text = con(68).Replace("}", "")
            Me.TextBox15.Text = Me.TextBox15.Text.Replace(" ", "")

            str(69) = tem(68).Split(New String() {cut(69)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(69) = tem(68).Split(New String() {cut(69)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(69) = tem(68).Substring(tem(68).IndexOf(cut(69)) + cut(69).Length + (con(69)).Length + 1)


            Me.TextBox16.Text = con(69).Replace("}", "")
            Me.TextBox16.Text = Me.TextBox16.Text.Replace(" ", "")

            str(70) = tem(69).Split(New String() {cut(70)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(70) = tem(69).Split(New String() {cut(70)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(70) = tem(69).Substring(tem(69).IndexOf(cut(70)) + cut(70).Length + (con(70)).Length + 1)


            Me.TextBox17.Text = con(70).Replace("}", "")
            Me.TextBox17.Text = Me.TextBox17.Text.Replace(" ", "")

            str(71) = tem(70).Split(New String() {cut(71)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(71) = tem(70).Split(New String() {cut(71)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(71) = tem(70).Substring(tem(70).IndexOf(cut(71)) + cut(71).Length + (con(71)).Length + 1)


            Me.TextBox18.Text = con(71).Replace("}", "")
            Me.TextBox18.Text = Me.TextBox18.Text.Replace(" ", "")

            str(72) = tem(71).Split(New String() {cut(72)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(72) = tem(71).Split(New String() {cut(72)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            tem(72) = tem(71).Substring(tem(71).IndexOf(cut(72)) + cut(72).Length + (con(72)).Length + 1)


            Me.TextBox19.Text = con(72).Replace("}", "")
            Me.TextBox19.Text = Me.TextBox19.Text.Replace(" ", "")


            str(73) = tem(72).Split(New String() {cut(73)}, System.StringSplitOptions.RemoveEmptyEntries)(0)
            con(73) = tem(72).Split(New String() {cut(73)}, System.StringSplitOptions.RemoveEmptyEntries)(1).Split(",")(0)

            ' tem(73) is everything after the twentieth Amount value's comma. Button1_Click
            ' appends it unchanged after the rebuilt part, so the rest of the file is written back
            ' as read.
            tem(73) = tem(72).Substring(tem(72).IndexOf(cut(73)) + cut(73).Length + (con(73)).Length + 1)


            ' TextBox20 holds the last captured value. Nothing in the file after this point is
            ' shown on the form.
            Me.TextBox20.Text = con(73).Replace("}", "")
            Me.TextBox20.Text = Me.TextBox20.Text.Replace(" ", "")
        End If
    End Sub

    '滑块移动时在数值标签中显示新的数值 (滑块的值除以读取时乘上的倍数)
    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        ' Scroll fires only when the user moves the thumb, not when Form1_Load sets Value, so
        ' until then the label keeps the file's own text. Assigning the Integer to Text converts
        ' it to a string, so 300 becomes "300".
        Me.Label1.Text = Me.TrackBar1.Value
    End Sub

    Private Sub TrackBar2_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar2.Scroll
        ' Value / 10 is a Double division: 15 gives "1.5", while 20 gives "2", not "2.0".
        ' Button1_Click saves the label text, so a moved slider writes this shortest form, with a
        ' point as separator under the culture set in Form1_Load.
        Me.Label3.Text = Me.TrackBar2.Value / 10
    End Sub

    Private Sub TrackBar3_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar3.Scroll
        ' Divides by 100 to undo the load factor: 35 shows "0.35" and 100 shows "1".
        Me.Label5.Text = Me.TrackBar3.Value / 100
    End Sub

    Private Sub TrackBar4_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar4.Scroll
        ' No divisor, matching the unscaled load of index 3.
        Me.Label7.Text = Me.TrackBar4.Value
    End Sub

    Private Sub TrackBar5_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar5.Scroll
        ' The handlers for TrackBar5 to TrackBar13 all divide by 10, the factor Form1_Load
        ' multiplied those indexes by. The pairing goes by slider number, not by key.
        Me.Label9.Text = Me.TrackBar5.Value / 10
    End Sub

    Private Sub TrackBar6_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar6.Scroll
        Me.Label11.Text = Me.TrackBar6.Value / 10
    End Sub

    Private Sub TrackBar7_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar7.Scroll
        Me.Label13.Text = Me.TrackBar7.Value / 10
    End Sub

    Private Sub TrackBar8_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar8.Scroll
        Me.Label15.Text = Me.TrackBar8.Value / 10
    End Sub

    Private Sub TrackBar9_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar9.Scroll
        Me.Label17.Text = Me.TrackBar9.Value / 10
    End Sub

    Private Sub TrackBar10_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar10.Scroll
        Me.Label19.Text = Me.TrackBar10.Value / 10
    End Sub

    Private Sub TrackBar11_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar11.Scroll
        Me.Label21.Text = Me.TrackBar11.Value / 10
    End Sub

    Private Sub TrackBar12_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar12.Scroll
        Me.Label23.Text = Me.TrackBar12.Value / 10
    End Sub

    Private Sub TrackBar13_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar13.Scroll
        Me.Label25.Text = Me.TrackBar13.Value / 10
    End Sub

    Private Sub TrackBar14_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar14.Scroll
        ' TrackBar14 to TrackBar16 show Value unchanged, matching their unscaled load.
        Me.Label27.Text = Me.TrackBar14.Value
    End Sub

    Private Sub TrackBar15_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar15.Scroll
        Me.Label29.Text = Me.TrackBar15.Value
    End Sub

    Private Sub TrackBar16_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar16.Scroll
        Me.Label31.Text = Me.TrackBar16.Value
    End Sub

    Private Sub TrackBar17_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar17.Scroll
        ' TrackBar17 to TrackBar19 divide by 10 again.
        Me.Label33.Text = Me.TrackBar17.Value / 10
    End Sub

    Private Sub TrackBar18_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar18.Scroll
        Me.Label35.Text = Me.TrackBar18.Value / 10
    End Sub

    Private Sub TrackBar19_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar19.Scroll
        Me.Label37.Text = Me.TrackBar19.Value / 10
    End Sub

    Private Sub TrackBar20_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar20.Scroll
        ' TrackBar20 to TrackBar22 are whole-number slots and copy Value as is.
        Me.Label39.Text = Me.TrackBar20.Value
    End Sub

    Private Sub TrackBar21_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar21.Scroll
        Me.Label41.Text = Me.TrackBar21.Value
    End Sub

    Private Sub TrackBar22_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar22.Scroll
        Me.Label43.Text = Me.TrackBar22.Value
    End Sub

    Private Sub TrackBar23_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar23.Scroll
        ' TrackBar23 to TrackBar29 divide by 10. TrackBar29 carries index 28.
        Me.Label45.Text = Me.TrackBar23.Value / 10
    End Sub

    Private Sub TrackBar24_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar24.Scroll
        Me.Label47.Text = Me.TrackBar24.Value / 10
    End Sub

    Private Sub TrackBar25_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar25.Scroll
        Me.Label49.Text = Me.TrackBar25.Value / 10
    End Sub

    Private Sub TrackBar26_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar26.Scroll
        Me.Label51.Text = Me.TrackBar26.Value / 10
    End Sub

    Private Sub TrackBar27_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar27.Scroll
        Me.Label53.Text = Me.TrackBar27.Value / 10
    End Sub

    Private Sub TrackBar28_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar28.Scroll
        Me.Label55.Text = Me.TrackBar28.Value / 10
    End Sub

    Private Sub TrackBar29_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar29.Scroll
        Me.Label57.Text = Me.TrackBar29.Value / 10
    End Sub

    Private Sub TrackBar30_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar30.Scroll
        ' Divides by 100, matching the factor used for index 29: 125 shows "1.25".
        Me.Label59.Text = Me.TrackBar30.Value / 100
    End Sub

    Private Sub TrackBar31_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar31.Scroll
        ' Whole-number slot between two factor-100 sliders.
        Me.Label61.Text = Me.TrackBar31.Value
    End Sub

    Private Sub TrackBar32_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar32.Scroll
        Me.Label63.Text = Me.TrackBar32.Value / 100
    End Sub

    Private Sub TrackBar33_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar33.Scroll
        Me.Label65.Text = Me.TrackBar33.Value
    End Sub

    Private Sub TrackBar34_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar34.Scroll
        Me.Label67.Text = Me.TrackBar34.Value / 100
    End Sub

    Private Sub TrackBar35_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar35.Scroll
        Me.Label69.Text = Me.TrackBar35.Value / 100
    End Sub

    Private Sub TrackBar36_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar36.Scroll
        Me.Label71.Text = Me.TrackBar36.Value / 100
    End Sub

    Private Sub TrackBar37_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar37.Scroll
        ' TrackBar37 is unscaled, so a move replaces any fractional text from the file with a
        ' whole number. A file value of "50.5" loads as 50 and, once the slider moves to 51, is
        ' saved as "51".
        Me.Label73.Text = Me.TrackBar37.Value
    End Sub

    Private Sub TrackBar38_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar38.Scroll
        Me.Label75.Text = Me.TrackBar38.Value / 100
    End Sub

    Private Sub TrackBar39_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar39.Scroll
        ' Divides by 10000: 625 shows "0.0625" and 10000 shows "1".
        Me.Label77.Text = Me.TrackBar39.Value / 10000
    End Sub

    Private Sub TrackBar40_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar40.Scroll
        ' Every handler from TrackBar40 to TrackBar54 copies Value unchanged. These pair with the
        ' unscaled indexes 39 to 53.
        Me.Label79.Text = Me.TrackBar40.Value
    End Sub

    Private Sub TrackBar41_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar41.Scroll
        Me.Label81.Text = Me.TrackBar41.Value
    End Sub

    Private Sub TrackBar42_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar42.Scroll
        Me.Label83.Text = Me.TrackBar42.Value
    End Sub

    Private Sub TrackBar43_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar43.Scroll
        Me.Label85.Text = Me.TrackBar43.Value
    End Sub

    Private Sub TrackBar44_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar44.Scroll
        Me.Label87.Text = Me.TrackBar44.Value
    End Sub

    Private Sub TrackBar45_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar45.Scroll
        Me.Label89.Text = Me.TrackBar45.Value
    End Sub

    Private Sub TrackBar46_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar46.Scroll
        Me.Label91.Text = Me.TrackBar46.Value
    End Sub

    Private Sub TrackBar47_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar47.Scroll
        Me.Label93.Text = Me.TrackBar47.Value
    End Sub

    Private Sub TrackBar48_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar48.Scroll
        Me.Label95.Text = Me.TrackBar48.Value
    End Sub

    Private Sub TrackBar49_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar49.Scroll
        Me.Label97.Text = Me.TrackBar49.Value
    End Sub

    Private Sub TrackBar50_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar50.Scroll
        Me.Label99.Text = Me.TrackBar50.Value
    End Sub

    Private Sub TrackBar51_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar51.Scroll
        Me.Label101.Text = Me.TrackBar51.Value
    End Sub

    Private Sub TrackBar52_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar52.Scroll
        Me.Label103.Text = Me.TrackBar52.Value
    End Sub

    Private Sub TrackBar53_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar53.Scroll
        Me.Label105.Text = Me.TrackBar53.Value
    End Sub

    Private Sub TrackBar54_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar54.Scroll
        ' TrackBar54's label is Label107, the last label Button1_Click reads (2 × 53 + 1).
        Me.Label107.Text = Me.TrackBar54.Value
    End Sub

    '保存设置
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        '第一次保存前把原来的 game.lua 留作 game.lua.bak
        If Dir(".\bindata\lua\game.lua.bak") = "" Then
            ' FileCopy runs only while no .bak exists, so the backup keeps the file as it was
            ' before the first save, and later saves never refresh it. FileCopy throws if game.lua
            ' itself is missing.
            FileCopy(".\bindata\lua\game.lua", ".\bindata\lua\game.lua.bak")
        End If

        ' The file is rebuilt from the pieces Form1_Load kept: each value goes back between its key
        ' and its comma. A slider's value is its label's text; a level box's number takes the place
        ' of the old number, so the " }" after the last Amount of a table stays.
        Dim s As String = ""
        ' Index i is turned into control names with the same mapping Form1_Load used. i = 0 gives
        ' Label1, i = 28 gives Label57, i = 53 gives Label107, and i = 54 to 73 give TextBox1 to
        ' TextBox20.
        For i As Integer = 0 To 73
            If i < 54 Then
                ' Controls.Find with True also searches nested containers, and (0) throws if no
                ' control of that name exists. The label text goes out exactly as shown, so a
                ' slider that was never moved writes back the file's original text, spacing
                ' included.
                con(i) = Me.Controls.Find("Label" & (2 * i + 1), True)(0).Text
            Else
                ' The trimmed old value is swapped for the box text inside the untrimmed one. con
                ' = "5 }" trims to "5", and with "8" in the box it becomes "8 }". String.Replace
                ' changes every occurrence, and an empty trimmed value makes it throw
                ' ArgumentException. con(i) is overwritten, so a second save starts from what the
                ' first one wrote.
                con(i) = con(i).Replace(con(i).Replace("}", "").Replace(" ", ""), Me.Controls.Find("TextBox" & (i - 53), True)(0).Text)
            End If
            ' Each pass appends the untouched text before the key, the key, the new value and the
            ' comma that Form1_Load stepped over. For index 0 this is the text before
            ' "DefaultHeroBuildRadius = ", then that key, the label text and a comma, so the
            ' pieces join end to end.
            s = s & str(i) & cut(i) & con(i) & ","
        Next

        ' The file is opened only after all 74 values are built, so an exception in the loop
        ' leaves game.lua as it was. False overwrites the file instead of appending. This
        ' constructor writes UTF-8 without a byte order mark, so a file that had one is saved
        ' without it.
        Dim sw As New System.IO.StreamWriter(".\bindata\lua\game.lua", False)
        ' tem(73) supplies all text after the last captured value, which Form1_Load never split
        ' further.
        sw.Write(s & tem(73))
        sw.Close()
        MsgBox("设置已保存到 game.lua", vbInformation, "保存设置")
    End Sub

    '还原默认
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Without a .bak, this program has not saved yet, so nothing is copied and game.lua is
        ' left alone.
        If Dir(".\bindata\lua\game.lua.bak") = "" Then
            MsgBox("尚未保存过设置,当前已是默认设置", vbInformation, "还原默认")
        Else
            ' FileCopy overwrites game.lua with the backup. The .bak stays, so every later restore
            ' returns to the same first state.
            FileCopy(".\bindata\lua\game.lua.bak", ".\bindata\lua\game.lua")
            ' Calling the Load handler directly re-reads the restored file and refills every
            ' slider, label and text box. It also rebuilds all four arrays, so a following save
            ' starts from the restored text.
            Form1_Load(sender, e)
        End If
    End Sub

    '访问论坛
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Process.Start on a web address hands it to the shell, which opens it in the default
        ' browser.
        Process.Start("http://forums.demigodthegame.com/")
    End Sub

    '使用帮助
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The help text is five lines joined with vbCrLf. It describes the folder layout that the
        ' relative paths in this form depend on.
        MsgBox("1. 把本程序放在游戏目录下,并把 dgdata.zip 解压到 bindata 文件夹" & vbCrLf & _
               "2. 拖动滑块修改各项数值,英雄基础经验值只能填写整数" & vbCrLf & _
               "3. 保存设置: 把修改写入 game.lua" & vbCrLf & _
               "4. 还原默认: 恢复第一次保存前的原始设置" & vbCrLf & _
               "5. 启动游戏: 按所选的启动模式启动游戏", vbInformation, "使用帮助")
    End Sub

    '关闭程序
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    '启动游戏
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' The executable is looked up relative to the current directory, the same base as
        ' game.lua.
        If Dir(".\bin\Demigod.exe") = "" Then
            MsgBox("找不到 bin\Demigod.exe,请把本程序放在游戏目录下", vbInformation, "出错")
        Else
            '联网对战时先还原默认规则,使所有玩家的规则相同
            If Me.RadioButton2.Checked Then
                ' In the second mode the backup is restored and the controls reloaded before
                ' launch. With no .bak, Button2_Click only shows its message, and the current
                ' game.lua is used unchanged. In either mode, slider moves that were not saved are
                ' never written by this button.
                Button2_Click(sender, e)
            End If
            ' Process.Start returns once the game process has started, and this form stays open.
            Process.Start(".\bin\Demigod.exe")
        End If
    End Sub

    '启动模式的说明
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Explains the two radio buttons whose state Button6_Click checks before launching.
        MsgBox("单机游戏: 按 game.lua 中现在的规则启动游戏" & vbCrLf & _
               "联网对战: 先还原默认规则再启动游戏,使所有玩家的规则相同", vbInformation, "说明")
    End Sub
End Class
