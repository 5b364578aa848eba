''' <summary>
''' Shows the eight-digit hex value from Handling.TextBox35 as 32 checkboxes and rebuilds the value
''' from them. Work runs in two timer phases. First ReadModel copies the value into M1..M8 and the
''' boxes for ten ticks, then stops. After that Model1..Model8 and ModelAll write the boxes back
''' into the value. Only one phase may run at a time, because the read phase sets M1..M8 from the
''' source while the edit timers set them from the checkboxes.
''' </summary>
Public Class FormEditorHand
    ''' <summary>
    ''' Checkbox names are C&lt;column&gt;&lt;row&gt;. Column 1..4 gives the weight 1, 2, 4, 8
    ''' inside one hex digit, and row A..H picks the digit M1..M8, with M1 rightmost. So C3B is 4 in
    ''' the second digit from the right, 0x40 in the whole value. This handler rebuilds M1 from row
    ''' A, e.g. C1A and C3A ticked give 1 + 4 = 5, so M1 = "5".
    ''' </summary>
    Private Sub Model1_Tick(sender As Object, e As EventArgs) Handles Model1.Tick
        ' A Double holds 0 to 15 exactly, so the equality tests below are exact.
        Dim Weight1, Weight2, Weight4, Weight8 As Double
        ' Each weight is set on both paths of its If, so the digit is recomputed from the four row
        ' A boxes alone on every tick and nothing from an earlier tick carries over.
        If C1A.Checked = True Then
            Weight1 = 1
        Else
            Weight1 = 0
        End If
        If C2A.Checked = True Then
            Weight2 = 2
        Else
            Weight2 = 0
        End If
        If C3A.Checked = True Then
            Weight4 = 4
        Else
            Weight4 = 0
        End If
        ' C4A carries weight 8, the top bit of M1, so any sum of 8 or more comes out as a digit
        ' from "8" to "F".
        If C4A.Checked = True Then
            Weight8 = 8
        Else
            Weight8 = 0
        End If
        Dim sum As Double
        ' The four weights are distinct powers of two, so the sum is always a whole number from 0
        ' to 15.
        sum = Weight1 + Weight2 + Weight4 + Weight8

        ' Exactly one branch matches. Digits above 9 are uppercase A to F, the only form the read
        ' phase decodes, so a value written here reads back the same.
        If sum = 0 Then
            ' The tests are separate If blocks rather than ElseIf, so all sixteen comparisons run
            ' on every tick. Only the one equal to sum writes M1, so the order of the tests does
            ' not change the result.
            M1.Text = "0"
        End If
        If sum = 1 Then
            M1.Text = "1"
        End If
        If sum = 2 Then
            M1.Text = "2"
        End If
        If sum = 3 Then
            M1.Text = "3"
        End If
        If sum = 4 Then
            M1.Text = "4"
        End If
        If sum = 5 Then
            M1.Text = "5"
        End If
        If sum = 6 Then
            M1.Text = "6"
        End If
        If sum = 7 Then
            M1.Text = "7"
        End If
        If sum = 8 Then
            M1.Text = "8"
        End If
        If sum = 9 Then
            M1.Text = "9"
        End If
        If sum = 10 Then
            ' Sums 10 to 15 are written as single letters, so M1 stays one character wide and
            ' ModelAll's join stays at eight characters.
            M1.Text = "A"
        End If
        If sum = 11 Then
            M1.Text = "B"
        End If
        If sum = 12 Then
            M1.Text = "C"
        End If
        If sum = 13 Then
            M1.Text = "D"
        End If
        If sum = 14 Then
            M1.Text = "E"
        End If
        If sum = 15 Then
            ' F is the top of the range: all four row A boxes ticked give 1 + 2 + 4 + 8 = 15.
            M1.Text = "F"
        End If
    End Sub

    ''' <summary>
    ''' Stops the edit timers so nothing keeps rewriting M1..M8 and Model after the form closes.
    ''' Count1 goes back to zero so a later read phase counts its ten ticks from the start.
    ''' </summary>
    Private Sub FormEditorHand_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Count1.Text = "0"
        ' Each Model timer has its own Enabled flag. Any one left on would keep rewriting its own
        ' M box from the checkboxes.
        Model1.Enabled = False
        Model2.Enabled = False
        Model3.Enabled = False
        Model4.Enabled = False
        Model5.Enabled = False
        Model6.Enabled = False
        Model7.Enabled = False
        Model8.Enabled = False
        ' ModelAll stops along with the row timers, so Model is no longer rebuilt from the M
        ' boxes.
        ModelAll.Enabled = False
    End Sub

    ''' <summary>
    ''' ReadModel is already on from the designer; enabling it here makes each load begin with the
    ''' read phase, before any edit timer is running.
    ''' </summary>
    Private Sub FormEditorHand_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Together with FormClosing resetting Count1 to "0", this starts the read phase's ten-tick
        ' count from zero.
        ReadModel.Enabled = True
    End Sub

    ''' <summary>
    ''' Same rule as Model1_Tick for row B into M2, e.g. C4B alone gives 8.
    ''' </summary>
    Private Sub Model2_Tick(sender As Object, e As EventArgs) Handles Model2.Tick
        Dim Weight1, Weight2, Weight4, Weight8 As Double
        ' Row B is the second hex digit from the right, so its boxes stand for 0x10, 0x20, 0x40
        ' and 0x80 in the whole value. C2B and C3B ticked give 6 here and 0x60 overall.
        If C1B.Checked = True Then
            Weight1 = 1
        Else
            Weight1 = 0
        End If
        If C2B.Checked = True Then
            Weight2 = 2
        Else
            Weight2 = 0
        End If
        If C3B.Checked = True Then
            Weight4 = 4
        Else
            Weight4 = 0
        End If
        If C4B.Checked = True Then
            Weight8 = 8
        Else
            Weight8 = 0
        End If
        Dim sum As Double
        ' Example: C1B, C2B and C4B ticked give 1 + 2 + 8 = 11, which the table below writes as
        ' "B".
        sum = Weight1 + Weight2 + Weight4 + Weight8

        If sum = 0 Then
            ' A row with no boxes ticked yields "0" rather than an empty box. The sum is always
            ' one of 0 to 15, so M2 always holds one character after this handler runs.
            M2.Text = "0"
        End If
        If sum = 1 Then
            M2.Text = "1"
        End If
        If sum = 2 Then
            M2.Text = "2"
        End If
        If sum = 3 Then
            M2.Text = "3"
        End If
        If sum = 4 Then
            M2.Text = "4"
        End If
        If sum = 5 Then
            M2.Text = "5"
        End If
        If sum = 6 Then
            M2.Text = "6"
        End If
        If sum = 7 Then
            M2.Text = "7"
        End If
        If sum = 8 Then
            M2.Text = "8"
        End If
        If sum = 9 Then
            M2.Text = "9"
        End If
        If sum = 10 Then
            M2.Text = "A"
        End If
        If sum = 11 Then
            M2.Text = "B"
        End If
        If sum = 12 Then
            M2.Text = "C"
        End If
        If sum = 13 Then
            M2.Text = "D"
        End If
        If sum = 14 Then
            M2.Text = "E"
        End If
        If sum = 15 Then
            M2.Text = "F"
        End If
    End Sub

    ''' <summary>
    ''' Same rule for row C into M3.
    ''' </summary>
    Private Sub Model3_Tick(sender As Object, e As EventArgs) Handles Model3.Tick
        Dim Weight1, Weight2, Weight4, Weight8 As Double
        ' Row C is the third digit from the right. C1C to C4C weigh 0x100, 0x200, 0x400 and 0x800
        ' in the whole value, so C4C alone adds 0x800 = 2048.
        If C1C.Checked = True Then
            Weight1 = 1
        Else
            Weight1 = 0
        End If
        If C2C.Checked = True Then
            Weight2 = 2
        Else
            Weight2 = 0
        End If
        If C3C.Checked = True Then
            Weight4 = 4
        Else
            Weight4 = 0
        End If
        If C4C.Checked = True Then
            Weight8 = 8
        Else
            Weight8 = 0
        End If
        Dim sum As Double
        ' Example: C3C and C4C ticked give 4 + 8 = 12, written as "C".
        sum = Weight1 + Weight2 + Weight4 + Weight8

        If sum = 0 Then
            M3.Text = "0"
        End If
        If sum = 1 Then
            M3.Text = "1"
        End If
        If sum = 2 Then
            M3.Text = "2"
        End If
        If sum = 3 Then
            M3.Text = "3"
        End If
        If sum = 4 Then
            M3.Text = "4"
        End If
        If sum = 5 Then
            M3.Text = "5"
        End If
        If sum = 6 Then
            M3.Text = "6"
        End If
        If sum = 7 Then
            M3.Text = "7"
        End If
        If sum = 8 Then
            M3.Text = "8"
        End If
        If sum = 9 Then
            M3.Text = "9"
        End If
        If sum = 10 Then
            M3.Text = "A"
        End If
        If sum = 11 Then
            M3.Text = "B"
        End If
        If sum = 12 Then
            M3.Text = "C"
        End If
        If sum = 13 Then
            M3.Text = "D"
        End If
        If sum = 14 Then
            M3.Text = "E"
        End If
        If sum = 15 Then
            M3.Text = "F"
        End If
    End Sub

    ''' <summary>
    ''' Same rule for row D into M4.
    ''' </summary>
    Private Sub Model4_Tick(sender As Object, e As EventArgs) Handles Model4.Tick
        Dim Weight1, Weight2, Weight4, Weight8 As Double
        ' Row D is the fourth digit from the right. C1D to C4D weigh 0x1000 to 0x8000 overall, so
        ' C1D alone adds 0x1000 = 4096.
        If C1D.Checked = True Then
            Weight1 = 1
        Else
            Weight1 = 0
        End If
        If C2D.Checked = True Then
            Weight2 = 2
        Else
            Weight2 = 0
        End If
        If C3D.Checked = True Then
            Weight4 = 4
        Else
            Weight4 = 0
        End If
        If C4D.Checked = True Then
            Weight8 = 8
        Else
            Weight8 = 0
        End If
        Dim sum As Double
        ' Example: C1D, C2D and C3D ticked give 7, so M4 = "7" and the whole value gains 0x7000.
        sum = Weight1 + Weight2 + Weight4 + Weight8

        If sum = 0 Then
            M4.Text = "0"
        End If
        If sum = 1 Then
            M4.Text = "1"
        End If
        If sum = 2 Then
            M4.Text = "2"
        End If
        If sum = 3 Then
            M4.Text = "3"
        End If
        If sum = 4 Then
            M4.Text = "4"
        End If
        If sum = 5 Then
            M4.Text = "5"
        End If
        If sum = 6 Then
            M4.Text = "6"
        End If
        If sum = 7 Then
            M4.Text = "7"
        End If
        If sum = 8 Then
            M4.Text = "8"
        End If
        If sum = 9 Then
            M4.Text = "9"
        End If
        If sum = 10 Then
            M4.Text = "A"
        End If
        If sum = 11 Then
            M4.Text = "B"
        End If
        If sum = 12 Then
            M4.Text = "C"
        End If
        If sum = 13 Then
            M4.Text = "D"
        End If
        If sum = 14 Then
            M4.Text = "E"
        End If
        If sum = 15 Then
            M4.Text = "F"
        End If
    End Sub

    ''' <summary>
    ''' Same rule for row E into M5.
    ''' </summary>
    Private Sub Model5_Tick(sender As Object, e As EventArgs) Handles Model5.Tick
        Dim Weight1, Weight2, Weight4, Weight8 As Double
        ' Row E is the fifth digit from the right. C1E to C4E weigh 0x10000 to 0x80000 in the
        ' whole value.
        If C1E.Checked = True Then
            Weight1 = 1
        Else
            Weight1 = 0
        End If
        If C2E.Checked = True Then
            Weight2 = 2
        Else
            Weight2 = 0
        End If
        If C3E.Checked = True Then
            Weight4 = 4
        Else
            Weight4 = 0
        End If
        If C4E.Checked = True Then
            Weight8 = 8
        Else
            Weight8 = 0
        End If
        Dim sum As Double
        ' Example: all four row E boxes ticked give 15, so M5 = "F" and the row contributes
        ' 0xF0000.
        sum = Weight1 + Weight2 + Weight4 + Weight8

        If sum = 0 Then
            M5.Text = "0"
        End If
        If sum = 1 Then
            M5.Text = "1"
        End If
        If sum = 2 Then
            M5.Text = "2"
        End If
        If sum = 3 Then
            M5.Text = "3"
        End If
        If sum = 4 Then
            M5.Text = "4"
        End If
        If sum = 5 Then
            M5.Text = "5"
        End If
        If sum = 6 Then
            M5.Text = "6"
        End If
        If sum = 7 Then
            M5.Text = "7"
        End If
        If sum = 8 Then
            M5.Text = "8"
        End If
        If sum = 9 Then
            M5.Text = "9"
        End If
        If sum = 10 Then
            M5.Text = "A"
        End If
        If sum = 11 Then
            M5.Text = "B"
        End If
        If sum = 12 Then
            M5.Text = "C"
        End If
        If sum = 13 Then
            M5.Text = "D"
        End If
        If sum = 14 Then
            M5.Text = "E"
        End If
        If sum = 15 Then
            M5.Text = "F"
        End If
    End Sub

    ''' <summary>
    ''' Same rule for row F into M6.
    ''' </summary>
    Private Sub Model6_Tick(sender As Object, e As EventArgs) Handles Model6.Tick
        Dim Weight1, Weight2, Weight4, Weight8 As Double
        ' Row F is the sixth digit from the right. C1F to C4F weigh 0x100000 to 0x800000 in the
        ' whole value.
        If C1F.Checked = True Then
            Weight1 = 1
        Else
            Weight1 = 0
        End If
        If C2F.Checked = True Then
            Weight2 = 2
        Else
            Weight2 = 0
        End If
        If C3F.Checked = True Then
            Weight4 = 4
        Else
            Weight4 = 0
        End If
        If C4F.Checked = True Then
            Weight8 = 8
        Else
            Weight8 = 0
        End If
        Dim sum As Double
        ' Example: C2F and C4F ticked give 2 + 8 = 10, so M6 = "A".
        sum = Weight1 + Weight2 + Weight4 + Weight8

        If sum = 0 Then
            M6.Text = "0"
        End If
        If sum = 1 Then
            M6.Text = "1"
        End If
        If sum = 2 Then
            M6.Text = "2"
        End If
        If sum = 3 Then
            M6.Text = "3"
        End If
        If sum = 4 Then
            M6.Text = "4"
        End If
        If sum = 5 Then
            M6.Text = "5"
        End If
        If sum = 6 Then
            M6.Text = "6"
        End If
        If sum = 7 Then
            M6.Text = "7"
        End If
        If sum = 8 Then
            M6.Text = "8"
        End If
        If sum = 9 Then
            M6.Text = "9"
        End If
        If sum = 10 Then
            M6.Text = "A"
        End If
        If sum = 11 Then
            M6.Text = "B"
        End If
        If sum = 12 Then
            M6.Text = "C"
        End If
        If sum = 13 Then
            M6.Text = "D"
        End If
        If sum = 14 Then
            M6.Text = "E"
        End If
        If sum = 15 Then
            M6.Text = "F"
        End If
    End Sub

    ''' <summary>
    ''' Same rule for row G into M7. C4G is disabled in the designer, so its state comes only from
    ''' the read phase and this handler carries it through as read.
    ''' </summary>
    Private Sub Model7_Tick(sender As Object, e As EventArgs) Handles Model7.Tick
        Dim Weight1, Weight2, Weight4, Weight8 As Double
        ' Row G is the seventh digit from the right. C1G to C4G weigh 0x1000000 to 0x8000000 in
        ' the whole value.
        If C1G.Checked = True Then
            Weight1 = 1
        Else
            Weight1 = 0
        End If
        If C2G.Checked = True Then
            Weight2 = 2
        Else
            Weight2 = 0
        End If
        If C3G.Checked = True Then
            Weight4 = 4
        Else
            Weight4 = 0
        End If
        If C4G.Checked = True Then
            Weight8 = 8
        Else
            Weight8 = 0
        End If
        Dim sum As Double
        ' Example: C1G, C3G and C4G ticked give 1 + 4 + 8 = 13, so M7 = "D".
        sum = Weight1 + Weight2 + Weight4 + Weight8

        If sum = 0 Then
            M7.Text = "0"
        End If
        If sum = 1 Then
            M7.Text = "1"
        End If
        If sum = 2 Then
            M7.Text = "2"
        End If
        If sum = 3 Then
            M7.Text = "3"
        End If
        If sum = 4 Then
            M7.Text = "4"
        End If
        If sum = 5 Then
            M7.Text = "5"
        End If
        If sum = 6 Then
            M7.Text = "6"
        End If
        If sum = 7 Then
            M7.Text = "7"
        End If
        If sum = 8 Then
            M7.Text = "8"
        End If
        If sum = 9 Then
            M7.Text = "9"
        End If
        If sum = 10 Then
            M7.Text = "A"
        End If
        If sum = 11 Then
            M7.Text = "B"
        End If
        If sum = 12 Then
            M7.Text = "C"
        End If
        If sum = 13 Then
            M7.Text = "D"
        End If
        If sum = 14 Then
            M7.Text = "E"
        End If
        If sum = 15 Then
            M7.Text = "F"
        End If
    End Sub

    ''' <summary>
    ''' Same rule for row H into M8, the most significant digit. C3H and C4H are disabled, so their
    ''' bits only ever keep what the read phase set.
    ''' </summary>
    Private Sub Model8_Tick(sender As Object, e As EventArgs) Handles Model8.Tick
        Dim Weight1, Weight2, Weight4, Weight8 As Double
        ' Row H is the leftmost digit, so C1H to C4H weigh 0x10000000 to 0x80000000. C4H alone
        ' sets the highest of the 32 bits.
        If C1H.Checked = True Then
            Weight1 = 1
        Else
            Weight1 = 0
        End If
        If C2H.Checked = True Then
            Weight2 = 2
        Else
            Weight2 = 0
        End If
        If C3H.Checked = True Then
            Weight4 = 4
        Else
            Weight4 = 0
        End If
        If C4H.Checked = True Then
            Weight8 = 8
        Else
            Weight8 = 0
        End If
        Dim sum As Double
        ' Example: C1H and C2H ticked give 3, so M8 = "3" and Model begins with "3".
        sum = Weight1 + Weight2 + Weight4 + Weight8

        If sum = 0 Then
            ' M8 becomes the first character of Model in ModelAll. A "0" here keeps the leading
            ' zero, so Model stays eight characters long instead of shrinking.
            M8.Text = "0"
        End If
        If sum = 1 Then
            M8.Text = "1"
        End If
        If sum = 2 Then
            M8.Text = "2"
        End If
        If sum = 3 Then
            M8.Text = "3"
        End If
        If sum = 4 Then
            M8.Text = "4"
        End If
        If sum = 5 Then
            M8.Text = "5"
        End If
        If sum = 6 Then
            M8.Text = "6"
        End If
        If sum = 7 Then
            M8.Text = "7"
        End If
        If sum = 8 Then
            M8.Text = "8"
        End If
        If sum = 9 Then
            M8.Text = "9"
        End If
        If sum = 10 Then
            M8.Text = "A"
        End If
        If sum = 11 Then
            M8.Text = "B"
        End If
        If sum = 12 Then
            M8.Text = "C"
        End If
        If sum = 13 Then
            M8.Text = "D"
        End If
        If sum = 14 Then
            M8.Text = "E"
        End If
        If sum = 15 Then
            M8.Text = "F"
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds Model from the digit boxes on each tick once the read phase has handed over. Each
    ''' row handler writes only its own M box and this handler only reads them. A click on a
    ''' checkbox therefore reaches Model only after that row's timer has ticked and then this one
    ''' has ticked too.
    ''' </summary>
    Private Sub ModelAll_Tick(sender As Object, e As EventArgs) Handles ModelAll.Tick
        ' Digits are joined most significant first: M8 leads and M1 ends. Example: M2 = "8", M1 =
        ' "1", the rest "0" gives "00000081". Once Model1..Model8 have ticked, each M box holds
        ' one character, so Model is eight characters.
        Model.Text = M8.Text & M7.Text & M6.Text & M5.Text & M4.Text & M3.Text & M2.Text & M1.Text
    End Sub

    ''' <summary>
    ''' Read phase: copies the source value into M1..M8 and then into the checkboxes, once per tick,
    ''' for ten ticks.
    ''' </summary>
    Private Sub ReadModel_Tick(sender As Object, e As EventArgs) Handles ReadModel.Tick
        ' The source is re-read every tick, so a change made in the main editor during the read
        ' phase is still picked up.
        ModelOLD.Text = Handling.TextBox35.Text
        ' mod1 pairs with row A and M1, and mod8 pairs with row H and M8, following the M box
        ' numbering.
        Dim mod1, mod2, mod3, mod4, mod5, mod6, mod7, mod8 As String
        ' The M boxes are captured before this tick overwrites them, so the checkboxes below
        ' follow the digits from the previous tick. The boxes lag the source by one tick, and the
        ' first tick sets no checkbox because M1..M8 start empty.
        mod1 = M1.Text
        mod2 = M2.Text
        mod3 = M3.Text
        mod4 = M4.Text
        mod5 = M5.Text
        mod6 = M6.Text
        mod7 = M7.Text
        mod8 = M8.Text
        ' The length is kept as text and compared with "1" to "8". Any other length, empty or over
        ' eight characters, matches no branch and leaves M1..M8 as they were.
        Label1.Text = ModelOLD.Text.Length

        ' Short values are right-aligned: the last character always lands in M1 and missing
        ' leading digits become "0". Example: "3A" gives M2 = "3", M1 = "A", M3..M8 = "0".
        If Label1.Text = "1" Then
            ' Length 1: the only character is at index 0, and the seven higher digits are padded
            ' with "0". Example: "7" gives "00000007" once the edit phase joins the digits.
            M8.Text = "0"
            M7.Text = "0"
            M6.Text = "0"
            M5.Text = "0"
            M4.Text = "0"
            M3.Text = "0"
            M2.Text = "0"
            M1.Text = ModelOLD.Text.Substring(0, 1)
        End If
        ' Length 2: indexes 0 and 1 exist, so Substring(1, 1) is the last character that can be
        ' taken without going past the end.
        If Label1.Text = "2" Then
            M8.Text = "0"
            M7.Text = "0"
            M6.Text = "0"
            M5.Text = "0"
            M4.Text = "0"
            M3.Text = "0"
            M2.Text = ModelOLD.Text.Substring(0, 1)
            M1.Text = ModelOLD.Text.Substring(1, 1)
        End If
        ' In every branch, the character at index i goes to the M box numbered length minus i. For
        ' length 3, index 0 goes to M3 and index 2 goes to M1. Each branch only uses indexes below
        ' its own length, so Substring never reads past the end.
        If Label1.Text = "3" Then
            M8.Text = "0"
            M7.Text = "0"
            M6.Text = "0"
            M5.Text = "0"
            M4.Text = "0"
            M3.Text = ModelOLD.Text.Substring(0, 1)
            M2.Text = ModelOLD.Text.Substring(1, 1)
            M1.Text = ModelOLD.Text.Substring(2, 1)
        End If
        ' Length 4 example: "12AB" puts "1" in M4, "2" in M3, "A" in M2 and "B" in M1, and "0" in
        ' M8 to M5.
        If Label1.Text = "4" Then
            M8.Text = "0"
            M7.Text = "0"
            M6.Text = "0"
            M5.Text = "0"
            M4.Text = ModelOLD.Text.Substring(0, 1)
            M3.Text = ModelOLD.Text.Substring(1, 1)
            M2.Text = ModelOLD.Text.Substring(2, 1)
            M1.Text = ModelOLD.Text.Substring(3, 1)
        End If
        ' Length 5: three padding zeros. Example: "10000" puts "1" in M5, which row E then shows
        ' as C1E alone.
        If Label1.Text = "5" Then
            M8.Text = "0"
            M7.Text = "0"
            M6.Text = "0"
            M5.Text = ModelOLD.Text.Substring(0, 1)
            M4.Text = ModelOLD.Text.Substring(1, 1)
            M3.Text = ModelOLD.Text.Substring(2, 1)
            M2.Text = ModelOLD.Text.Substring(3, 1)
            M1.Text = ModelOLD.Text.Substring(4, 1)
        End If
        ' Length 6: only M8 and M7 are padded with "0".
        If Label1.Text = "6" Then
            M8.Text = "0"
            M7.Text = "0"
            M6.Text = ModelOLD.Text.Substring(0, 1)
            M5.Text = ModelOLD.Text.Substring(1, 1)
            M4.Text = ModelOLD.Text.Substring(2, 1)
            M3.Text = ModelOLD.Text.Substring(3, 1)
            M2.Text = ModelOLD.Text.Substring(4, 1)
            M1.Text = ModelOLD.Text.Substring(5, 1)
        End If
        ' Length 7: only M8 is padded. Example: "FFFFFFF" fills M7 to M1 with "F".
        If Label1.Text = "7" Then
            M8.Text = "0"
            M7.Text = ModelOLD.Text.Substring(0, 1)
            M6.Text = ModelOLD.Text.Substring(1, 1)
            M5.Text = ModelOLD.Text.Substring(2, 1)
            M4.Text = ModelOLD.Text.Substring(3, 1)
            M3.Text = ModelOLD.Text.Substring(4, 1)
            M2.Text = ModelOLD.Text.Substring(5, 1)
            M1.Text = ModelOLD.Text.Substring(6, 1)
        End If
        ' Full length: the first character goes to M8 and the last to M1, the reverse of how
        ' ModelAll joins them, so the order round-trips.
        If Label1.Text = "8" Then
            ' Example: "80000001" gives M8 = "8", M1 = "1" and "0" in every box between.
            M8.Text = ModelOLD.Text.Substring(0, 1)
            M7.Text = ModelOLD.Text.Substring(1, 1)
            M6.Text = ModelOLD.Text.Substring(2, 1)
            M5.Text = ModelOLD.Text.Substring(3, 1)
            M4.Text = ModelOLD.Text.Substring(4, 1)
            M3.Text = ModelOLD.Text.Substring(5, 1)
            M2.Text = ModelOLD.Text.Substring(6, 1)
            M1.Text = ModelOLD.Text.Substring(7, 1)
        End If
        ' Each digit sets all four boxes of its row, so no tick from an earlier value survives.
        ' Matching is exact and uppercase: lowercase a to f, or any character that is not a hex
        ' digit, matches no branch and leaves the row unchanged.
        If mod1 = "1" Then
            ' mod1 can equal at most one of the sixteen literals, so at most one of these blocks
            ' writes row A on any tick.
            C1A.Checked = True
            C2A.Checked = False
            C3A.Checked = False
            C4A.Checked = False
        End If
        If mod1 = "2" Then
            C1A.Checked = False
            C2A.Checked = True
            C3A.Checked = False
            C4A.Checked = False
        End If
        ' "3" = 1 + 2, so C1A and C2A are ticked.
        If mod1 = "3" Then
            C1A.Checked = True
            C2A.Checked = True
            C3A.Checked = False
            C4A.Checked = False
        End If
        If mod1 = "4" Then
            C1A.Checked = False
            C2A.Checked = False
            C3A.Checked = True
            C4A.Checked = False
        End If
        ' "5" = 1 + 4, so C1A and C3A are ticked. Model1_Tick turns this back into "5".
        If mod1 = "5" Then
            C1A.Checked = True
            C2A.Checked = False
            C3A.Checked = True
            C4A.Checked = False
        End If
        If mod1 = "6" Then
            C1A.Checked = False
            C2A.Checked = True
            C3A.Checked = True
            C4A.Checked = False
        End If
        ' "7" = 1 + 2 + 4, the largest digit that leaves C4A clear.
        If mod1 = "7" Then
            C1A.Checked = True
            C2A.Checked = True
            C3A.Checked = True
            C4A.Checked = False
        End If
        If mod1 = "8" Then
            C1A.Checked = False
            C2A.Checked = False
            C3A.Checked = False
            C4A.Checked = True
        End If
        ' "9" = 1 + 8. Every digit from "8" upward ticks C4A.
        If mod1 = "9" Then
            C1A.Checked = True
            C2A.Checked = False
            C3A.Checked = False
            C4A.Checked = True
        End If
        ' "0" clears the whole row. An empty mod1 is not equal to "0", so it leaves the row
        ' untouched instead.
        If mod1 = "0" Then
            C1A.Checked = False
            C2A.Checked = False
            C3A.Checked = False
            C4A.Checked = False
        End If
        ' A to F decode as 10 to 15, e.g. "A" = 2 + 8 ticks C2A and C4A.
        If mod1 = "A" Then
            C1A.Checked = False
            C2A.Checked = True
            C3A.Checked = False
            C4A.Checked = True
        End If
        ' "B" = 11 = 1 + 2 + 8.
        If mod1 = "B" Then
            C1A.Checked = True
            C2A.Checked = True
            C3A.Checked = False
            C4A.Checked = True
        End If
        ' "C" = 12 = 4 + 8.
        If mod1 = "C" Then
            C1A.Checked = False
            C2A.Checked = False
            C3A.Checked = True
            C4A.Checked = True
        End If
        ' "D" = 13 = 1 + 4 + 8. Model1_Tick sums these boxes back to 13 and writes "D" again.
        If mod1 = "D" Then
            C1A.Checked = True
            C2A.Checked = False
            C3A.Checked = True
            C4A.Checked = True
        End If
        ' "E" = 14 = 2 + 4 + 8.
        If mod1 = "E" Then
            C1A.Checked = False
            C2A.Checked = True
            C3A.Checked = True
            C4A.Checked = True
        End If
        ' "F" = 15, so all four row A boxes are ticked.
        If mod1 = "F" Then
            C1A.Checked = True
            C2A.Checked = True
            C3A.Checked = True
            C4A.Checked = True
        End If
        '--------------------------------Model 2 -----------------------
        If mod2 = "1" Then
            ' Rows B to H repeat the same table, driven by mod2 to mod8.
            C1B.Checked = True
            C2B.Checked = False
            C3B.Checked = False
            C4B.Checked = False
        End If
        ' Row B follows mod2, the digit M2 held when this tick began. Example: "2" ticks C2B,
        ' worth 0x20 in the whole value.
        If mod2 = "2" Then
            C1B.Checked = False
            C2B.Checked = True
            C3B.Checked = False
            C4B.Checked = False
        End If
        If mod2 = "3" Then
            C1B.Checked = True
            C2B.Checked = True
            C3B.Checked = False
            C4B.Checked = False
        End If
        If mod2 = "4" Then
            C1B.Checked = False
            C2B.Checked = False
            C3B.Checked = True
            C4B.Checked = False
        End If
        If mod2 = "5" Then
            C1B.Checked = True
            C2B.Checked = False
            C3B.Checked = True
            C4B.Checked = False
        End If
        If mod2 = "6" Then
            C1B.Checked = False
            C2B.Checked = True
            C3B.Checked = True
            C4B.Checked = False
        End If
        If mod2 = "7" Then
            C1B.Checked = True
            C2B.Checked = True
            C3B.Checked = True
            C4B.Checked = False
        End If
        If mod2 = "8" Then
            C1B.Checked = False
            C2B.Checked = False
            C3B.Checked = False
            C4B.Checked = True
        End If
        If mod2 = "9" Then
            C1B.Checked = True
            C2B.Checked = False
            C3B.Checked = False
            C4B.Checked = True
        End If
        If mod2 = "0" Then
            C1B.Checked = False
            C2B.Checked = False
            C3B.Checked = False
            C4B.Checked = False
        End If
        ' "A" in row B ticks C2B and C4B, worth 0xA0 in the whole value.
        If mod2 = "A" Then
            C1B.Checked = False
            C2B.Checked = True
            C3B.Checked = False
            C4B.Checked = True
        End If
        If mod2 = "B" Then
            C1B.Checked = True
            C2B.Checked = True
            C3B.Checked = False
            C4B.Checked = True
        End If
        If mod2 = "C" Then
            C1B.Checked = False
            C2B.Checked = False
            C3B.Checked = True
            C4B.Checked = True
        End If
        If mod2 = "D" Then
            C1B.Checked = True
            C2B.Checked = False
            C3B.Checked = True
            C4B.Checked = True
        End If
        If mod2 = "E" Then
            C1B.Checked = False
            C2B.Checked = True
            C3B.Checked = True
            C4B.Checked = True
        End If
        If mod2 = "F" Then
            C1B.Checked = True
            C2B.Checked = True
            C3B.Checked = True
            C4B.Checked = True
        End If
        '-------------------------------- Model 3 -----------------------
        If mod3 = "1" Then
            ' mod3 = "1" ticks C1C alone, worth 0x100 in the whole value.
            C1C.Checked = True
            C2C.Checked = False
            C3C.Checked = False
            C4C.Checked = False
        End If
        If mod3 = "2" Then
            C1C.Checked = False
            C2C.Checked = True
            C3C.Checked = False
            C4C.Checked = False
        End If
        If mod3 = "3" Then
            C1C.Checked = True
            C2C.Checked = True
            C3C.Checked = False
            C4C.Checked = False
        End If
        If mod3 = "4" Then
            C1C.Checked = False
            C2C.Checked = False
            C3C.Checked = True
            C4C.Checked = False
        End If
        If mod3 = "5" Then
            C1C.Checked = True
            C2C.Checked = False
            C3C.Checked = True
            C4C.Checked = False
        End If
        If mod3 = "6" Then
            C1C.Checked = False
            C2C.Checked = True
            C3C.Checked = True
            C4C.Checked = False
        End If
        If mod3 = "7" Then
            C1C.Checked = True
            C2C.Checked = True
            C3C.Checked = True
            C4C.Checked = False
        End If
        If mod3 = "8" Then
            C1C.Checked = False
            C2C.Checked = False
            C3C.Checked = False
            C4C.Checked = True
        End If
        If mod3 = "9" Then
            C1C.Checked = True
            C2C.Checked = False
            C3C.Checked = False
            C4C.Checked = True
        End If
        If mod3 = "0" Then
            C1C.Checked = False
            C2C.Checked = False
            C3C.Checked = False
            C4C.Checked = False
        End If
        ' "A" in row C stands for 0xA00 in the whole value.
        If mod3 = "A" Then
            C1C.Checked = False
            C2C.Checked = True
            C3C.Checked = False
            C4C.Checked = True
        End If
        If mod3 = "B" Then
            C1C.Checked = True
            C2C.Checked = True
            C3C.Checked = False
            C4C.Checked = True
        End If
        If mod3 = "C" Then
            C1C.Checked = False
            C2C.Checked = False
            C3C.Checked = True
            C4C.Checked = True
        End If
        If mod3 = "D" Then
            C1C.Checked = True
            C2C.Checked = False
            C3C.Checked = True
            C4C.Checked = True
        End If
        If mod3 = "E" Then
            C1C.Checked = False
            C2C.Checked = True
            C3C.Checked = True
            C4C.Checked = True
        End If
        If mod3 = "F" Then
            C1C.Checked = True
            C2C.Checked = True
            C3C.Checked = True
            C4C.Checked = True
        End If
        '-------------------------------Model 4------------------------
        If mod4 = "1" Then
            ' mod4 = "1" ticks C1D alone, worth 0x1000 in the whole value.
            C1D.Checked = True
            C2D.Checked = False
            C3D.Checked = False
            C4D.Checked = False
        End If
        If mod4 = "2" Then
            C1D.Checked = False
            C2D.Checked = True
            C3D.Checked = False
            C4D.Checked = False
        End If
        If mod4 = "3" Then
            C1D.Checked = True
            C2D.Checked = True
            C3D.Checked = False
            C4D.Checked = False
        End If
        If mod4 = "4" Then
            C1D.Checked = False
            C2D.Checked = False
            C3D.Checked = True
            C4D.Checked = False
        End If
        If mod4 = "5" Then
            C1D.Checked = True
            C2D.Checked = False
            C3D.Checked = True
            C4D.Checked = False
        End If
        If mod4 = "6" Then
            C1D.Checked = False
            C2D.Checked = True
            C3D.Checked = True
            C4D.Checked = False
        End If
        If mod4 = "7" Then
            C1D.Checked = True
            C2D.Checked = True
            C3D.Checked = True
            C4D.Checked = False
        End If
        If mod4 = "8" Then
            C1D.Checked = False
            C2D.Checked = False
            C3D.Checked = False
            C4D.Checked = True
        End If
        If mod4 = "9" Then
            C1D.Checked = True
            C2D.Checked = False
            C3D.Checked = False
            C4D.Checked = True
        End If
        ' "0" clears all of row D, removing anything from 0x1000 to 0xF000 left by an earlier
        ' value.
        If mod4 = "0" Then
            C1D.Checked = False
            C2D.Checked = False
            C3D.Checked = False
            C4D.Checked = False
        End If
        If mod4 = "A" Then
            C1D.Checked = False
            C2D.Checked = True
            C3D.Checked = False
            C4D.Checked = True
        End If
        If mod4 = "B" Then
            C1D.Checked = True
            C2D.Checked = True
            C3D.Checked = False
            C4D.Checked = True
        End If
        If mod4 = "C" Then
            C1D.Checked = False
            C2D.Checked = False
            C3D.Checked = True
            C4D.Checked = True
        End If
        If mod4 = "D" Then
            C1D.Checked = True
            C2D.Checked = False
            C3D.Checked = True
            C4D.Checked = True
        End If
        If mod4 = "E" Then
            C1D.Checked = False
            C2D.Checked = True
            C3D.Checked = True
            C4D.Checked = True
        End If
        If mod4 = "F" Then
            C1D.Checked = True
            C2D.Checked = True
            C3D.Checked = True
            C4D.Checked = True
        End If
        '-------------------------------Model 5-------------------------
        If mod5 = "1" Then
            ' mod5 = "1" ticks C1E alone, worth 0x10000 in the whole value.
            C1E.Checked = True
            C2E.Checked = False
            C3E.Checked = False
            C4E.Checked = False
        End If
        If mod5 = "2" Then
            C1E.Checked = False
            C2E.Checked = True
            C3E.Checked = False
            C4E.Checked = False
        End If
        If mod5 = "3" Then
            C1E.Checked = True
            C2E.Checked = True
            C3E.Checked = False
            C4E.Checked = False
        End If
        If mod5 = "4" Then
            C1E.Checked = False
            C2E.Checked = False
            C3E.Checked = True
            C4E.Checked = False
        End If
        If mod5 = "5" Then
            C1E.Checked = True
            C2E.Checked = False
            C3E.Checked = True
            C4E.Checked = False
        End If
        If mod5 = "6" Then
            C1E.Checked = False
            C2E.Checked = True
            C3E.Checked = True
            C4E.Checked = False
        End If
        If mod5 = "7" Then
            C1E.Checked = True
            C2E.Checked = True
            C3E.Checked = True
            C4E.Checked = False
        End If
        If mod5 = "8" Then
            C1E.Checked = False
            C2E.Checked = False
            C3E.Checked = False
            C4E.Checked = True
        End If
        If mod5 = "9" Then
            C1E.Checked = True
            C2E.Checked = False
            C3E.Checked = False
            C4E.Checked = True
        End If
        ' "0" clears row E. An empty or non-hex mod5 leaves it unchanged instead.
        If mod5 = "0" Then
            C1E.Checked = False
            C2E.Checked = False
            C3E.Checked = False
            C4E.Checked = False
        End If
        If mod5 = "A" Then
            C1E.Checked = False
            C2E.Checked = True
            C3E.Checked = False
            C4E.Checked = True
        End If
        If mod5 = "B" Then
            C1E.Checked = True
            C2E.Checked = True
            C3E.Checked = False
            C4E.Checked = True
        End If
        If mod5 = "C" Then
            C1E.Checked = False
            C2E.Checked = False
            C3E.Checked = True
            C4E.Checked = True
        End If
        If mod5 = "D" Then
            C1E.Checked = True
            C2E.Checked = False
            C3E.Checked = True
            C4E.Checked = True
        End If
        If mod5 = "E" Then
            C1E.Checked = False
            C2E.Checked = True
            C3E.Checked = True
            C4E.Checked = True
        End If
        If mod5 = "F" Then
            C1E.Checked = True
            C2E.Checked = True
            C3E.Checked = True
            C4E.Checked = True
        End If
        '-------------------------------- Model 6-----------------------
        If mod6 = "1" Then
            ' mod6 = "1" ticks C1F alone, worth 0x100000 in the whole value.
            C1F.Checked = True
            C2F.Checked = False
            C3F.Checked = False
            C4F.Checked = False
        End If
        If mod6 = "2" Then
            C1F.Checked = False
            C2F.Checked = True
            C3F.Checked = False
            C4F.Checked = False
        End If
        If mod6 = "3" Then
            C1F.Checked = True
            C2F.Checked = True
            C3F.Checked = False
            C4F.Checked = False
        End If
        If mod6 = "4" Then
            C1F.Checked = False
            C2F.Checked = False
            C3F.Checked = True
            C4F.Checked = False
        End If
        If mod6 = "5" Then
            C1F.Checked = True
            C2F.Checked = False
            C3F.Checked = True
            C4F.Checked = False
        End If
        If mod6 = "6" Then
            C1F.Checked = False
            C2F.Checked = True
            C3F.Checked = True
            C4F.Checked = False
        End If
        If mod6 = "7" Then
            C1F.Checked = True
            C2F.Checked = True
            C3F.Checked = True
            C4F.Checked = False
        End If
        If mod6 = "8" Then
            C1F.Checked = False
            C2F.Checked = False
            C3F.Checked = False
            C4F.Checked = True
        End If
        If mod6 = "9" Then
            C1F.Checked = True
            C2F.Checked = False
            C3F.Checked = False
            C4F.Checked = True
        End If
        If mod6 = "0" Then
            C1F.Checked = False
            C2F.Checked = False
            C3F.Checked = False
            C4F.Checked = False
        End If
        If mod6 = "A" Then
            C1F.Checked = False
            C2F.Checked = True
            C3F.Checked = False
            C4F.Checked = True
        End If
        If mod6 = "B" Then
            C1F.Checked = True
            C2F.Checked = True
            C3F.Checked = False
            C4F.Checked = True
        End If
        If mod6 = "C" Then
            C1F.Checked = False
            C2F.Checked = False
            C3F.Checked = True
            C4F.Checked = True
        End If
        If mod6 = "D" Then
            C1F.Checked = True
            C2F.Checked = False
            C3F.Checked = True
            C4F.Checked = True
        End If
        If mod6 = "E" Then
            C1F.Checked = False
            C2F.Checked = True
            C3F.Checked = True
            C4F.Checked = True
        End If
        ' "F" ticks all of row F, which stands for 0xF00000 in the whole value.
        If mod6 = "F" Then
            C1F.Checked = True
            C2F.Checked = True
            C3F.Checked = True
            C4F.Checked = True
        End If
        '-------------------------------------Model 7----------------------
        If mod7 = "1" Then
            ' mod7 = "1" ticks C1G alone, worth 0x1000000 in the whole value.
            C1G.Checked = True
            C2G.Checked = False
            C3G.Checked = False
            C4G.Checked = False
        End If
        If mod7 = "2" Then
            C1G.Checked = False
            C2G.Checked = True
            C3G.Checked = False
            C4G.Checked = False
        End If
        If mod7 = "3" Then
            C1G.Checked = True
            C2G.Checked = True
            C3G.Checked = False
            C4G.Checked = False
        End If
        If mod7 = "4" Then
            C1G.Checked = False
            C2G.Checked = False
            C3G.Checked = True
            C4G.Checked = False
        End If
        If mod7 = "5" Then
            C1G.Checked = True
            C2G.Checked = False
            C3G.Checked = True
            C4G.Checked = False
        End If
        If mod7 = "6" Then
            C1G.Checked = False
            C2G.Checked = True
            C3G.Checked = True
            C4G.Checked = False
        End If
        If mod7 = "7" Then
            C1G.Checked = True
            C2G.Checked = True
            C3G.Checked = True
            C4G.Checked = False
        End If
        ' "8" ticks only C4G, worth 0x8000000 in the whole value.
        If mod7 = "8" Then
            C1G.Checked = False
            C2G.Checked = False
            C3G.Checked = False
            C4G.Checked = True
        End If
        If mod7 = "9" Then
            C1G.Checked = True
            C2G.Checked = False
            C3G.Checked = False
            C4G.Checked = True
        End If
        If mod7 = "0" Then
            C1G.Checked = False
            C2G.Checked = False
            C3G.Checked = False
            C4G.Checked = False
        End If
        If mod7 = "A" Then
            C1G.Checked = False
            C2G.Checked = True
            C3G.Checked = False
            C4G.Checked = True
        End If
        If mod7 = "B" Then
            C1G.Checked = True
            C2G.Checked = True
            C3G.Checked = False
            C4G.Checked = True
        End If
        If mod7 = "C" Then
            C1G.Checked = False
            C2G.Checked = False
            C3G.Checked = True
            C4G.Checked = True
        End If
        If mod7 = "D" Then
            C1G.Checked = True
            C2G.Checked = False
            C3G.Checked = True
            C4G.Checked = True
        End If
        If mod7 = "E" Then
            C1G.Checked = False
            C2G.Checked = True
            C3G.Checked = True
            C4G.Checked = True
        End If
        If mod7 = "F" Then
            C1G.Checked = True
            C2G.Checked = True
            C3G.Checked = True
            C4G.Checked = True
        End If
        '--------------------------------------MODEL 8-------------------
        If mod8 = "1" Then
            ' This is the only place the disabled boxes C3H and C4H change state.
            C1H.Checked = True
            C2H.Checked = False
            C3H.Checked = False
            C4H.Checked = False
        End If
        ' mod8 = "2" ticks C2H alone, worth 0x20000000 in the whole value.
        If mod8 = "2" Then
            C1H.Checked = False
            C2H.Checked = True
            C3H.Checked = False
            C4H.Checked = False
        End If
        If mod8 = "3" Then
            C1H.Checked = True
            C2H.Checked = True
            C3H.Checked = False
            C4H.Checked = False
        End If
        If mod8 = "4" Then
            C1H.Checked = False
            C2H.Checked = False
            C3H.Checked = True
            C4H.Checked = False
        End If
        If mod8 = "5" Then
            C1H.Checked = True
            C2H.Checked = False
            C3H.Checked = True
            C4H.Checked = False
        End If
        If mod8 = "6" Then
            C1H.Checked = False
            C2H.Checked = True
            C3H.Checked = True
            C4H.Checked = False
        End If
        If mod8 = "7" Then
            C1H.Checked = True
            C2H.Checked = True
            C3H.Checked = True
            C4H.Checked = False
        End If
        ' "8" in row H ticks only C4H, the highest bit, 0x80000000.
        If mod8 = "8" Then
            C1H.Checked = False
            C2H.Checked = False
            C3H.Checked = False
            C4H.Checked = True
        End If
        If mod8 = "9" Then
            C1H.Checked = True
            C2H.Checked = False
            C3H.Checked = False
            C4H.Checked = True
        End If
        If mod8 = "0" Then
            C1H.Checked = False
            C2H.Checked = False
            C3H.Checked = False
            C4H.Checked = False
        End If
        If mod8 = "A" Then
            C1H.Checked = False
            C2H.Checked = True
            C3H.Checked = False
            C4H.Checked = True
        End If
        If mod8 = "B" Then
            C1H.Checked = True
            C2H.Checked = True
            C3H.Checked = False
            C4H.Checked = True
        End If
        If mod8 = "C" Then
            C1H.Checked = False
            C2H.Checked = False
            C3H.Checked = True
            C4H.Checked = True
        End If
        If mod8 = "D" Then
            C1H.Checked = True
            C2H.Checked = False
            C3H.Checked = True
            C4H.Checked = True
        End If
        If mod8 = "E" Then
            C1H.Checked = False
            C2H.Checked = True
            C3H.Checked = True
            C4H.Checked = True
        End If
        ' "F" in row H ticks all four boxes, 0xF0000000 in the whole value.
        If mod8 = "F" Then
            C1H.Checked = True
            C2H.Checked = True
            C3H.Checked = True
            C4H.Checked = True
        End If
        ' Count1 holds the tick count as text; Visual Basic converts it for the addition, so "0" +
        ' 1 gives 1, stored back as "1".
        Count1.Text = Count1.Text + 1
        ' The read phase ends after ten ticks, about one second at the default 100 ms timer
        ' interval. Because of the one-tick lag, the checkboxes end up matching the value read on
        ' the ninth tick.
        If Count1.Text = "10" Then
            ' ReadModel has to stop before the edit timers start, otherwise both would keep
            ' writing M1..M8.
            ReadModel.Enabled = False
            ' Count1 is compared as text with "10". If it stayed at "10", the next read phase
            ' would count on to "11" and never match, so it would never hand over to the edit
            ' timers.
            Count1.Text = "0"
            ' From here on the checkbox state decides M1..M8 and Model.
            Model1.Enabled = True
            ' Windows Forms timers fire their first Tick one interval after being enabled. By the
            ' time these tick, M1 to M8 hold the digits written on this last read tick.
            Model2.Enabled = True
            Model3.Enabled = True
            Model4.Enabled = True
            Model5.Enabled = True
            Model6.Enabled = True
            Model7.Enabled = True
            Model8.Enabled = True
            ' ModelAll starts in the same step as the row timers. Until each row timer has run
            ' once, it joins the digits the read phase left in M1 to M8.
            ModelAll.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Copies Model into the main editor exactly as Model stands at the click. If a row timer has
    ''' not yet ticked since the last checkbox change, the digit copied for that row is the previous
    ''' one.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Model is only refreshed by ModelAll after the read phase; before that it still holds its
        ' designer text "00000000", so Apply leaves the main editor's value alone until then.
        If ReadModel.Enabled = False Then Handling.TextBox35.Text = Model.Text
    End Sub

End Class
