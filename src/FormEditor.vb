''' <summary>
''' Edits a vehicle's model flags as eight hex digits (M8 leftmost down to M1 rightmost), each
''' backed by a column of four checkboxes. Column letter A..H maps to M1..M8, and rows 1..4
''' (C1x..C4x) carry weights 1, 2, 4, 8. ReadModel loads the checkboxes from Handling.TextBox34,
''' then hands off to the Model1..Model8 and ModelAll timers, which rebuild the digits from the
''' checkboxes. C4C is disabled in the designer, so the user can't toggle it, but code here still
''' sets and reads it. That keeps that bit of the third digit as it was loaded.
''' </summary>
Public Class FormEditor
    ''' <summary>
    ''' Rebuilds M1, the lowest hex digit, from column A. C1A adds 1, C2A adds 2, C3A adds 4 and C4A
    ''' adds 8. For example, C1A plus C3A gives 1 + 4 = 5, so "5", and C2A plus C4A gives 2 + 8 =
    ''' 10, so "A". Runs only after ReadModel has finished its ten ticks, so it can't overwrite
    ''' digits while they are being loaded.
    ''' </summary>
    Private Sub Model1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Model1.Tick
        ' The four weights and the sum are procedure locals, so each tick starts them at zero and
        ' nothing carries over from an earlier tick. The Else branches set the same zero again
        ' explicitly, which keeps every weight either 0 or its full value.
        Dim Weight1 As Double
        Dim Weight2 As Double
        Dim Weight4 As Double
        Dim Weight8 As Double
        Dim Sum As Double
        ' Checked is read at the moment of the tick, so a click on C1A reaches M1 on the next
        ' Model1 tick. It reaches the combined value in Model only on the ModelAll tick after
        ' that.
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
        If C4A.Checked = True Then
            Weight8 = 8
        Else
            Weight8 = 0
        End If
        ' The sum is always a whole number from 0 to 15, held exactly in a Double, so exactly one
        ' of the sixteen tests below matches. Letters are written in uppercase, which is the form
        ' ReadModel_Tick compares against.
        Sum = Weight1 + Weight2 + Weight4 + Weight8
        ' The sixteen tests are separate If blocks, not ElseIf, so all of them are evaluated on
        ' every tick even after one has matched. Sum holds a single value, so only one assignment
        ' runs. M1 is rewritten on every tick even when its digit hasn't changed, so any other
        ' text placed in M1 is replaced within one tick.
        If Sum = 0 Then
            M1.Text = "0"
        End If
        If Sum = 1 Then
            M1.Text = "1"
        End If
        If Sum = 2 Then
            M1.Text = "2"
        End If
        If Sum = 3 Then
            M1.Text = "3"
        End If
        If Sum = 4 Then
            M1.Text = "4"
        End If
        If Sum = 5 Then
            M1.Text = "5"
        End If
        If Sum = 6 Then
            M1.Text = "6"
        End If
        If Sum = 7 Then
            M1.Text = "7"
        End If
        If Sum = 8 Then
            M1.Text = "8"
        End If
        If Sum = 9 Then
            M1.Text = "9"
        End If
        ' From 10 upward the digit is written as a letter. For example C2A and C4A give 2 + 8 =
        ' 10, written "A", and all four boxes give 1 + 2 + 4 + 8 = 15, written "F".
        If Sum = 10 Then
            M1.Text = "A"
        End If
        If Sum = 11 Then
            M1.Text = "B"
        End If
        If Sum = 12 Then
            M1.Text = "C"
        End If
        If Sum = 13 Then
            M1.Text = "D"
        End If
        If Sum = 14 Then
            M1.Text = "E"
        End If
        If Sum = 15 Then
            M1.Text = "F"
        End If
    End Sub

    ''' <summary>
    ''' Puts the form back into its starting state, so the next open reloads from the main editor.
    ''' If the form were closed mid-load with Count1 at "4" and that count kept, the next load would
    ''' stop after only six ticks.
    ''' </summary>
    Private Sub FormEditor_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only Count1 and the compose timers are reset here. ReadModel's Enabled flag isn't
        ' touched; Load sets it again on the next open.
        Me.Count1.Text = "0"
        ' With the compose timers stopped, a reopened form has only ReadModel running. The
        ' checkboxes are then filled before anything turns them back into digits.
        Me.Model1.Enabled = False
        Me.Model2.Enabled = False
        Me.Model3.Enabled = False
        Me.Model4.Enabled = False
        Me.Model5.Enabled = False
        Me.Model6.Enabled = False
        Me.Model7.Enabled = False
        Me.Model8.Enabled = False
        ' ModelAll is stopped with the digit timers, so Model isn't rebuilt again until the next
        ' load cycle finishes its hand-off.
        Me.ModelAll.Enabled = False
    End Sub

    ''' <summary>
    ''' Restarts the load cycle each time the form loads. ReadModel is already enabled in the
    ''' designer; this re-enables it after FormClosing has reset the count.
    ''' </summary>
    Private Sub FormEditor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' From here ten ReadModel ticks pass before the checkboxes drive the digits. A click
        ' during that time is undone on the next tick whenever that column's digit is a valid hex
        ' character, because the decode rewrites all four boxes.
        Me.ReadModel.Enabled = True
    End Sub

    ''' <summary>
    ''' Same as Model1_Tick for column B, giving digit M2 with weights 1, 2, 4, 8 from C1B..C4B.
    ''' </summary>
    Private Sub Model2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Model2.Tick
        ' These locals are separate from the other digit timers' locals, and each timer reads only
        ' its own column. A click in one column therefore changes exactly one character of the
        ' combined value.
        Dim Weight1 As Double
        Dim Weight2 As Double
        Dim Weight4 As Double
        Dim Weight8 As Double
        Dim Sum As Double
        ' For example, C2B with C3B checked and C1B, C4B clear gives 0 + 2 + 4 + 0 = 6, so M2
        ' becomes "6". That is the second character from the right in Model.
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
        ' Only column B feeds this sum, so the value of M2 depends on nothing outside C1B..C4B. A
        ' digit loaded into M2 by ReadModel_Tick is replaced here by whatever those four boxes
        ' encode.
        Sum = Weight1 + Weight2 + Weight4 + Weight8
        If Sum = 0 Then
            M2.Text = "0"
        End If
        If Sum = 1 Then
            M2.Text = "1"
        End If
        If Sum = 2 Then
            M2.Text = "2"
        End If
        If Sum = 3 Then
            M2.Text = "3"
        End If
        If Sum = 4 Then
            M2.Text = "4"
        End If
        If Sum = 5 Then
            M2.Text = "5"
        End If
        If Sum = 6 Then
            M2.Text = "6"
        End If
        If Sum = 7 Then
            M2.Text = "7"
        End If
        If Sum = 8 Then
            M2.Text = "8"
        End If
        If Sum = 9 Then
            M2.Text = "9"
        End If
        ' For example, C1B, C2B and C4B give 1 + 2 + 8 = 11, which is written "B".
        If Sum = 10 Then
            M2.Text = "A"
        End If
        If Sum = 11 Then
            M2.Text = "B"
        End If
        If Sum = 12 Then
            M2.Text = "C"
        End If
        If Sum = 13 Then
            M2.Text = "D"
        End If
        If Sum = 14 Then
            M2.Text = "E"
        End If
        If Sum = 15 Then
            M2.Text = "F"
        End If
    End Sub

    ''' <summary>
    ''' Same as Model1_Tick for column C, giving digit M3.
    ''' </summary>
    Private Sub Model3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Model3.Tick
        ' The code is the same as in Model1_Tick, but the 8 weight of this column comes from C4C.
        ' The only code here that changes C4C is the decode of the third digit in ReadModel_Tick.
        Dim Weight1 As Double
        Dim Weight2 As Double
        Dim Weight4 As Double
        Dim Weight8 As Double
        Dim Sum As Double
        ' Worked case: if the loaded third digit was "8", C4C is checked and C1C..C3C are clear.
        ' Checking C1C afterwards gives 1 + 8 = 9, so M3 becomes "9". If the loaded digit was
        ' below 8, C4C stays clear, and the highest digit reachable from C1C..C3C is 1 + 2 + 4 =
        ' 7.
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
        ' C4C can't be clicked, so the 8 weight here only reflects whatever ReadModel_Tick loaded
        ' into it.
        If C4C.Checked = True Then
            Weight8 = 8
        Else
            Weight8 = 0
        End If
        ' The sum reaches 8..15 only when C4C was left checked by the load. Otherwise it stays
        ' within 0..7.
        Sum = Weight1 + Weight2 + Weight4 + Weight8
        If Sum = 0 Then
            M3.Text = "0"
        End If
        If Sum = 1 Then
            M3.Text = "1"
        End If
        If Sum = 2 Then
            M3.Text = "2"
        End If
        If Sum = 3 Then
            M3.Text = "3"
        End If
        If Sum = 4 Then
            M3.Text = "4"
        End If
        If Sum = 5 Then
            M3.Text = "5"
        End If
        If Sum = 6 Then
            M3.Text = "6"
        End If
        If Sum = 7 Then
            M3.Text = "7"
        End If
        If Sum = 8 Then
            ' Sum is 8 here only when C4C is checked and C1C, C2C and C3C are all clear.
            M3.Text = "8"
        End If
        If Sum = 9 Then
            M3.Text = "9"
        End If
        If Sum = 10 Then
            M3.Text = "A"
        End If
        If Sum = 11 Then
            M3.Text = "B"
        End If
        If Sum = 12 Then
            M3.Text = "C"
        End If
        If Sum = 13 Then
            M3.Text = "D"
        End If
        If Sum = 14 Then
            M3.Text = "E"
        End If
        If Sum = 15 Then
            M3.Text = "F"
        End If
    End Sub

    ''' <summary>
    ''' Same as Model1_Tick for column D, giving digit M4.
    ''' </summary>
    Private Sub Model4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Model4.Tick
        ' The code is the same as in Model1_Tick, applied to C1D..C4D and written to M4, the
        ' fourth character from the right.
        Dim Weight1 As Double
        Dim Weight2 As Double
        Dim Weight4 As Double
        Dim Weight8 As Double
        Dim Sum As Double
        ' For example, all four of C1D..C4D checked give 1 + 2 + 4 + 8 = 15, so M4 becomes "F".
        ' With only C3D checked the sum is 4, giving "4".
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
        ' A sum of 12, from C3D and C4D, takes the "C" branch below. That is the same character
        ' the decode writes back as C3D and C4D, so a loaded "C" survives unchanged.
        Sum = Weight1 + Weight2 + Weight4 + Weight8
        If Sum = 0 Then
            M4.Text = "0"
        End If
        If Sum = 1 Then
            M4.Text = "1"
        End If
        If Sum = 2 Then
            M4.Text = "2"
        End If
        If Sum = 3 Then
            M4.Text = "3"
        End If
        If Sum = 4 Then
            M4.Text = "4"
        End If
        If Sum = 5 Then
            M4.Text = "5"
        End If
        If Sum = 6 Then
            M4.Text = "6"
        End If
        If Sum = 7 Then
            M4.Text = "7"
        End If
        If Sum = 8 Then
            M4.Text = "8"
        End If
        If Sum = 9 Then
            M4.Text = "9"
        End If
        If Sum = 10 Then
            M4.Text = "A"
        End If
        If Sum = 11 Then
            M4.Text = "B"
        End If
        If Sum = 12 Then
            M4.Text = "C"
        End If
        If Sum = 13 Then
            M4.Text = "D"
        End If
        If Sum = 14 Then
            M4.Text = "E"
        End If
        If Sum = 15 Then
            M4.Text = "F"
        End If
    End Sub

    ''' <summary>
    ''' Same as Model1_Tick for column E, giving digit M5.
    ''' </summary>
    Private Sub Model5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Model5.Tick
        ' The code is the same as in Model1_Tick, applied to C1E..C4E and written to M5.
        Dim Weight1 As Double
        Dim Weight2 As Double
        Dim Weight4 As Double
        Dim Weight8 As Double
        Dim Sum As Double
        ' With no box in column E checked, every weight stays 0 and Sum = 0 takes the first
        ' branch, so M5 becomes "0".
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
        ' For example, C1E and C2E give 1 + 2 = 3, so M5 becomes "3".
        Sum = Weight1 + Weight2 + Weight4 + Weight8
        If Sum = 0 Then
            M5.Text = "0"
        End If
        If Sum = 1 Then
            M5.Text = "1"
        End If
        If Sum = 2 Then
            M5.Text = "2"
        End If
        If Sum = 3 Then
            M5.Text = "3"
        End If
        If Sum = 4 Then
            M5.Text = "4"
        End If
        If Sum = 5 Then
            M5.Text = "5"
        End If
        If Sum = 6 Then
            M5.Text = "6"
        End If
        If Sum = 7 Then
            M5.Text = "7"
        End If
        If Sum = 8 Then
            M5.Text = "8"
        End If
        If Sum = 9 Then
            M5.Text = "9"
        End If
        If Sum = 10 Then
            M5.Text = "A"
        End If
        If Sum = 11 Then
            M5.Text = "B"
        End If
        If Sum = 12 Then
            M5.Text = "C"
        End If
        If Sum = 13 Then
            M5.Text = "D"
        End If
        If Sum = 14 Then
            M5.Text = "E"
        End If
        If Sum = 15 Then
            M5.Text = "F"
        End If
    End Sub

    ''' <summary>
    ''' Same as Model1_Tick for column F, giving digit M6.
    ''' </summary>
    Private Sub Model6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Model6.Tick
        ' The code is the same as in Model1_Tick, applied to C1F..C4F and written to M6.
        Dim Weight1 As Double
        Dim Weight2 As Double
        Dim Weight4 As Double
        Dim Weight8 As Double
        Dim Sum As Double
        ' For example, C1F and C4F give 1 + 8 = 9, so M6 becomes "9"; adding C2F raises it to 11,
        ' written "B".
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
        Sum = Weight1 + Weight2 + Weight4 + Weight8
        If Sum = 0 Then
            M6.Text = "0"
        End If
        If Sum = 1 Then
            M6.Text = "1"
        End If
        If Sum = 2 Then
            M6.Text = "2"
        End If
        If Sum = 3 Then
            M6.Text = "3"
        End If
        If Sum = 4 Then
            M6.Text = "4"
        End If
        If Sum = 5 Then
            M6.Text = "5"
        End If
        If Sum = 6 Then
            M6.Text = "6"
        End If
        If Sum = 7 Then
            M6.Text = "7"
        End If
        If Sum = 8 Then
            M6.Text = "8"
        End If
        If Sum = 9 Then
            M6.Text = "9"
        End If
        If Sum = 10 Then
            M6.Text = "A"
        End If
        If Sum = 11 Then
            M6.Text = "B"
        End If
        If Sum = 12 Then
            M6.Text = "C"
        End If
        If Sum = 13 Then
            M6.Text = "D"
        End If
        If Sum = 14 Then
            M6.Text = "E"
        End If
        If Sum = 15 Then
            M6.Text = "F"
        End If
    End Sub

    ''' <summary>
    ''' Same as Model1_Tick for column G, giving digit M7.
    ''' </summary>
    Private Sub Model7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Model7.Tick
        ' The code is the same as in Model1_Tick, applied to C1G..C4G and written to M7, the
        ' second character from the left in Model.
        Dim Weight1 As Double
        Dim Weight2 As Double
        Dim Weight4 As Double
        Dim Weight8 As Double
        Dim Sum As Double
        ' For example, C1G, C3G and C4G give 1 + 4 + 8 = 13, so M7 becomes "D".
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
        Sum = Weight1 + Weight2 + Weight4 + Weight8
        If Sum = 0 Then
            M7.Text = "0"
        End If
        If Sum = 1 Then
            M7.Text = "1"
        End If
        If Sum = 2 Then
            M7.Text = "2"
        End If
        If Sum = 3 Then
            M7.Text = "3"
        End If
        If Sum = 4 Then
            M7.Text = "4"
        End If
        If Sum = 5 Then
            M7.Text = "5"
        End If
        If Sum = 6 Then
            M7.Text = "6"
        End If
        If Sum = 7 Then
            M7.Text = "7"
        End If
        If Sum = 8 Then
            M7.Text = "8"
        End If
        If Sum = 9 Then
            M7.Text = "9"
        End If
        If Sum = 10 Then
            M7.Text = "A"
        End If
        If Sum = 11 Then
            M7.Text = "B"
        End If
        If Sum = 12 Then
            M7.Text = "C"
        End If
        If Sum = 13 Then
            M7.Text = "D"
        End If
        If Sum = 14 Then
            M7.Text = "E"
        End If
        If Sum = 15 Then
            M7.Text = "F"
        End If
    End Sub

    ''' <summary>
    ''' Same as Model1_Tick for column H, giving M8, the highest digit.
    ''' </summary>
    Private Sub Model8_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Model8.Tick
        ' Column H produces M8, and ModelAll puts M8 first, so these four boxes decide the
        ' leftmost character of the combined value.
        Dim Weight1 As Double
        Dim Weight2 As Double
        Dim Weight4 As Double
        Dim Weight8 As Double
        Dim Sum As Double
        ' For example, C4H alone gives 8, so M8 becomes "8" and Model starts with "8". With all
        ' boxes clear elsewhere, Model reads "80000000".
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
        Sum = Weight1 + Weight2 + Weight4 + Weight8
        If Sum = 0 Then
            M8.Text = "0"
        End If
        If Sum = 1 Then
            M8.Text = "1"
        End If
        If Sum = 2 Then
            M8.Text = "2"
        End If
        If Sum = 3 Then
            M8.Text = "3"
        End If
        If Sum = 4 Then
            M8.Text = "4"
        End If
        If Sum = 5 Then
            M8.Text = "5"
        End If
        If Sum = 6 Then
            M8.Text = "6"
        End If
        If Sum = 7 Then
            M8.Text = "7"
        End If
        If Sum = 8 Then
            M8.Text = "8"
        End If
        If Sum = 9 Then
            M8.Text = "9"
        End If
        If Sum = 10 Then
            M8.Text = "A"
        End If
        If Sum = 11 Then
            M8.Text = "B"
        End If
        If Sum = 12 Then
            M8.Text = "C"
        End If
        If Sum = 13 Then
            M8.Text = "D"
        End If
        If Sum = 14 Then
            M8.Text = "E"
        End If
        If Sum = 15 Then
            M8.Text = "F"
        End If
    End Sub

    ''' <summary>
    ''' Joins the digits highest first, so M8 is the leftmost character. For example, M1 = "5" with
    ''' the rest "0" gives "00000005". Each digit timer ticks on its own, so Model can show a digit
    ''' from the previous tick until the next ModelAll tick.
    ''' </summary>
    Private Sub ModelAll_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModelAll.Tick
        ' Always eight characters as long as every M box holds one digit.
        Model.Text = M8.Text & M7.Text & M6.Text & M5.Text & M4.Text & M3.Text & M2.Text & M1.Text
    End Sub

    ''' <summary>
    ''' Loads the main editor's value into the digit boxes and checkboxes. Repeats on every tick (no
    ''' Interval is set, so the Windows Forms default of 100 ms applies) until ten ticks have
    ''' passed, then switches to the compose timers. The compose timers stay off during this phase.
    ''' If they ran, they would turn not-yet-loaded checkboxes back into digits.
    ''' </summary>
    Private Sub ReadModel_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadModel.Tick

        ' The value is copied fresh on every tick, so a change made in the main editor during the
        ' load cycle is picked up by the later ticks.
        ModelOLD.Text = Handling.TextBox34.Text

        ' A..H pair with M1..M8 and with columns A..H in that order. A is therefore the rightmost
        ' digit and drives C1A..C4A, and H is the leftmost and drives C1H..C4H.
        Dim A As String
        Dim B As String
        Dim C As String
        Dim D As String
        Dim EDigit As String
        Dim F As String
        Dim G As String
        Dim H As String

        ' The digits are captured before this tick rewrites M1..M8, so the checkboxes below follow
        ' the digits from the previous tick. On the first tick after load, the M boxes still hold
        ' their earlier text (empty on the very first open), so no column matches and the
        ' checkboxes stay as they are. From the second tick on, the columns follow the loaded
        ' value. Repeating the cycle ten times is what lets the checkboxes catch up. Each column
        ' is decoded separately: "0" clears all four boxes and "F" sets all four. Only "0".."9"
        ' and uppercase "A".."F" match, so any other character, lowercase included, leaves that
        ' column's boxes unchanged.
        A = M1.Text
        B = M2.Text
        C = M3.Text
        D = M4.Text
        EDigit = M5.Text
        F = M6.Text
        G = M7.Text
        H = M8.Text

        ' The length picks how many leading digits are zero-filled: the value is right-aligned
        ' into M1..M8. For example, "4A3" (length 3) gives M3 = "4", M2 = "A", M1 = "3" and M4..M8
        ' = "0", which Model shows as "000004A3". Length 0 or more than 8 matches no branch, so
        ' M1..M8 keep their previous text. Label1 is hidden and only holds this length as text.
        Label1.Text = ModelOLD.Text.Length
        ' Worked case for length 1: "7" gives M1 = "7" and M2..M8 = "0", which Model later shows
        ' as "00000007". Characters are copied without any check. A character outside "0".."9" and
        ' "A".."F" sits in its M box, leaves its column's boxes unchanged, and after the hand-off
        ' is replaced by the digit those boxes encode.
        If Label1.Text = "1" Then
            M8.Text = "0"
            M7.Text = "0"
            M6.Text = "0"
            M5.Text = "0"
            M4.Text = "0"
            M3.Text = "0"
            M2.Text = "0"
            M1.Text = ModelOLD.Text.Substring(0, 1)
        End If
        ' Worked case for length 2: "1F" gives M2 = "1" and M1 = "F", with M3..M8 = "0", so the
        ' composed value is "0000001F".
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
        ' Worked case for length 3: "A05" gives M3 = "A", M2 = "0" and M1 = "5", so the composed
        ' value is "00000A05".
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
        ' Worked case for length 4: "12AB" gives M4 = "1", M3 = "2", M2 = "A" and M1 = "B".
        ' Substring(0, 1) is always the leftmost character and always lands in the highest digit
        ' that is filled.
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
        ' Worked case for length 5: "12345" gives M5 = "1" down to M1 = "5", with M6..M8 = "0".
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
        ' Worked case for length 6: "ABCDEF" gives M6 = "A" down to M1 = "F", with only M7 and M8
        ' zero-filled.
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
        ' Worked case for length 7: "0123456" gives M7 = "0" down to M1 = "6", and only M8 is
        ' zero-filled.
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
        ' A full eight-digit value maps character by character: the first character goes to M8 and
        ' the last to M1.
        If Label1.Text = "8" Then
            M8.Text = ModelOLD.Text.Substring(0, 1)
            M7.Text = ModelOLD.Text.Substring(1, 1)
            M6.Text = ModelOLD.Text.Substring(2, 1)
            M5.Text = ModelOLD.Text.Substring(3, 1)
            M4.Text = ModelOLD.Text.Substring(4, 1)
            M3.Text = ModelOLD.Text.Substring(5, 1)
            M2.Text = ModelOLD.Text.Substring(6, 1)
            M1.Text = ModelOLD.Text.Substring(7, 1)
        End If
        '' 1
        If A = "1" Then
            ' Every matching branch writes all four boxes of the column, so the column ends in
            ' exactly the digit's bit pattern, with no bits left over from before. Row 1 is the
            ' lowest bit: "1" sets only C1A.
            C1A.Checked = True
            C2A.Checked = False
            C3A.Checked = False
            C4A.Checked = False
        End If
        If A = "2" Then
            C1A.Checked = False
            C2A.Checked = True
            C3A.Checked = False
            C4A.Checked = False
        End If
        If A = "3" Then
            C1A.Checked = True
            C2A.Checked = True
            C3A.Checked = False
            C4A.Checked = False
        End If
        If A = "4" Then
            C1A.Checked = False
            C2A.Checked = False
            C3A.Checked = True
            C4A.Checked = False
        End If
        If A = "5" Then
            C1A.Checked = True
            C2A.Checked = False
            C3A.Checked = True
            C4A.Checked = False
        End If
        If A = "6" Then
            C1A.Checked = False
            C2A.Checked = True
            C3A.Checked = True
            C4A.Checked = False
        End If
        If A = "7" Then
            C1A.Checked = True
            C2A.Checked = True
            C3A.Checked = True
            C4A.Checked = False
        End If
        If A = "8" Then
            C1A.Checked = False
            C2A.Checked = False
            C3A.Checked = False
            C4A.Checked = True
        End If
        ' "9" is 1 + 8, so C1A and C4A are set and C2A, C3A cleared.
        If A = "9" Then
            C1A.Checked = True
            C2A.Checked = False
            C3A.Checked = False
            C4A.Checked = True
        End If
        ' The "0" test comes after "9", but the tests exclude one another, so their order makes no
        ' difference to the result.
        If A = "0" Then
            C1A.Checked = False
            C2A.Checked = False
            C3A.Checked = False
            C4A.Checked = False
        End If
        ' "A" is 10 = 2 + 8, so C2A and C4A are set. Model1_Tick sums those back to 10 and writes
        ' "A" again.
        If A = "A" Then
            C1A.Checked = False
            C2A.Checked = True
            C3A.Checked = False
            C4A.Checked = True
        End If
        If A = "B" Then
            C1A.Checked = True
            C2A.Checked = True
            C3A.Checked = False
            C4A.Checked = True
        End If
        If A = "C" Then
            C1A.Checked = False
            C2A.Checked = False
            C3A.Checked = True
            C4A.Checked = True
        End If
        If A = "D" Then
            C1A.Checked = True
            C2A.Checked = False
            C3A.Checked = True
            C4A.Checked = True
        End If
        If A = "E" Then
            C1A.Checked = False
            C2A.Checked = True
            C3A.Checked = True
            C4A.Checked = True
        End If
        If A = "F" Then
            C1A.Checked = True
            C2A.Checked = True
            C3A.Checked = True
            C4A.Checked = True
        End If
        '' 2
        If B = "1" Then
            ' Column B uses the same table. The round trip is exact for every digit from "0" to
            ' "F": "C" sets C3B and C4B, and Model2_Tick sums 4 + 8 = 12 back to "C".
            C1B.Checked = True
            C2B.Checked = False
            C3B.Checked = False
            C4B.Checked = False
        End If
        If B = "2" Then
            C1B.Checked = False
            C2B.Checked = True
            C3B.Checked = False
            C4B.Checked = False
        End If
        If B = "3" Then
            C1B.Checked = True
            C2B.Checked = True
            C3B.Checked = False
            C4B.Checked = False
        End If
        If B = "4" Then
            C1B.Checked = False
            C2B.Checked = False
            C3B.Checked = True
            C4B.Checked = False
        End If
        If B = "5" Then
            C1B.Checked = True
            C2B.Checked = False
            C3B.Checked = True
            C4B.Checked = False
        End If
        If B = "6" Then
            C1B.Checked = False
            C2B.Checked = True
            C3B.Checked = True
            C4B.Checked = False
        End If
        If B = "7" Then
            C1B.Checked = True
            C2B.Checked = True
            C3B.Checked = True
            C4B.Checked = False
        End If
        If B = "8" Then
            C1B.Checked = False
            C2B.Checked = False
            C3B.Checked = False
            C4B.Checked = True
        End If
        If B = "9" Then
            C1B.Checked = True
            C2B.Checked = False
            C3B.Checked = False
            C4B.Checked = True
        End If
        If B = "0" Then
            C1B.Checked = False
            C2B.Checked = False
            C3B.Checked = False
            C4B.Checked = False
        End If
        If B = "A" Then
            C1B.Checked = False
            C2B.Checked = True
            C3B.Checked = False
            C4B.Checked = True
        End If
        If B = "B" Then
            C1B.Checked = True
            C2B.Checked = True
            C3B.Checked = False
            C4B.Checked = True
        End If
        If B = "C" Then
            C1B.Checked = False
            C2B.Checked = False
            C3B.Checked = True
            C4B.Checked = True
        End If
        If B = "D" Then
            C1B.Checked = True
            C2B.Checked = False
            C3B.Checked = True
            C4B.Checked = True
        End If
        If B = "E" Then
            C1B.Checked = False
            C2B.Checked = True
            C3B.Checked = True
            C4B.Checked = True
        End If
        If B = "F" Then
            C1B.Checked = True
            C2B.Checked = True
            C3B.Checked = True
            C4B.Checked = True
        End If
        '' 3
        If C = "1" Then
            ' This column also writes C4C, the 8 weight of the third digit, which Model3_Tick then
            ' reads.
            C1C.Checked = True
            C2C.Checked = False
            C3C.Checked = False
            C4C.Checked = False
        End If
        If C = "2" Then
            C1C.Checked = False
            C2C.Checked = True
            C3C.Checked = False
            C4C.Checked = False
        End If
        If C = "3" Then
            C1C.Checked = True
            C2C.Checked = True
            C3C.Checked = False
            C4C.Checked = False
        End If
        If C = "4" Then
            C1C.Checked = False
            C2C.Checked = False
            C3C.Checked = True
            C4C.Checked = False
        End If
        If C = "5" Then
            C1C.Checked = True
            C2C.Checked = False
            C3C.Checked = True
            C4C.Checked = False
        End If
        If C = "6" Then
            C1C.Checked = False
            C2C.Checked = True
            C3C.Checked = True
            C4C.Checked = False
        End If
        If C = "7" Then
            C1C.Checked = True
            C2C.Checked = True
            C3C.Checked = True
            C4C.Checked = False
        End If
        ' "8" sets C4C alone. After the hand-off Model3_Tick gives "8" until C1C..C3C change, and
        ' checking C2C then makes 2 + 8 = 10, written "A".
        If C = "8" Then
            C1C.Checked = False
            C2C.Checked = False
            C3C.Checked = False
            C4C.Checked = True
        End If
        If C = "9" Then
            C1C.Checked = True
            C2C.Checked = False
            C3C.Checked = False
            C4C.Checked = True
        End If
        If C = "0" Then
            C1C.Checked = False
            C2C.Checked = False
            C3C.Checked = False
            C4C.Checked = False
        End If
        If C = "A" Then
            C1C.Checked = False
            C2C.Checked = True
            C3C.Checked = False
            C4C.Checked = True
        End If
        If C = "B" Then
            C1C.Checked = True
            C2C.Checked = True
            C3C.Checked = False
            C4C.Checked = True
        End If
        If C = "C" Then
            C1C.Checked = False
            C2C.Checked = False
            C3C.Checked = True
            C4C.Checked = True
        End If
        If C = "D" Then
            C1C.Checked = True
            C2C.Checked = False
            C3C.Checked = True
            C4C.Checked = True
        End If
        If C = "E" Then
            C1C.Checked = False
            C2C.Checked = True
            C3C.Checked = True
            C4C.Checked = True
        End If
        If C = "F" Then
            C1C.Checked = True
            C2C.Checked = True
            C3C.Checked = True
            C4C.Checked = True
        End If
        '' 4
        If D = "1" Then
            ' Column D: for example "D" is 13 = 1 + 4 + 8, so C1D, C3D and C4D are set and C2D
            ' cleared.
            C1D.Checked = True
            C2D.Checked = False
            C3D.Checked = False
            C4D.Checked = False
        End If
        If D = "2" Then
            C1D.Checked = False
            C2D.Checked = True
            C3D.Checked = False
            C4D.Checked = False
        End If
        If D = "3" Then
            C1D.Checked = True
            C2D.Checked = True
            C3D.Checked = False
            C4D.Checked = False
        End If
        If D = "4" Then
            C1D.Checked = False
            C2D.Checked = False
            C3D.Checked = True
            C4D.Checked = False
        End If
        If D = "5" Then
            C1D.Checked = True
            C2D.Checked = False
            C3D.Checked = True
            C4D.Checked = False
        End If
        If D = "6" Then
            C1D.Checked = False
            C2D.Checked = True
            C3D.Checked = True
            C4D.Checked = False
        End If
        If D = "7" Then
            C1D.Checked = True
            C2D.Checked = True
            C3D.Checked = True
            C4D.Checked = False
        End If
        If D = "8" Then
            C1D.Checked = False
            C2D.Checked = False
            C3D.Checked = False
            C4D.Checked = True
        End If
        If D = "9" Then
            C1D.Checked = True
            C2D.Checked = False
            C3D.Checked = False
            C4D.Checked = True
        End If
        If D = "0" Then
            C1D.Checked = False
            C2D.Checked = False
            C3D.Checked = False
            C4D.Checked = False
        End If
        If D = "A" Then
            C1D.Checked = False
            C2D.Checked = True
            C3D.Checked = False
            C4D.Checked = True
        End If
        If D = "B" Then
            C1D.Checked = True
            C2D.Checked = True
            C3D.Checked = False
            C4D.Checked = True
        End If
        If D = "C" Then
            C1D.Checked = False
            C2D.Checked = False
            C3D.Checked = True
            C4D.Checked = True
        End If
        If D = "D" Then
            C1D.Checked = True
            C2D.Checked = False
            C3D.Checked = True
            C4D.Checked = True
        End If
        If D = "E" Then
            C1D.Checked = False
            C2D.Checked = True
            C3D.Checked = True
            C4D.Checked = True
        End If
        If D = "F" Then
            C1D.Checked = True
            C2D.Checked = True
            C3D.Checked = True
            C4D.Checked = True
        End If
        '' 5
        If EDigit = "1" Then
            ' Column E: for example "6" is 2 + 4, so C2E and C3E are set and C1E, C4E cleared.
            C1E.Checked = True
            C2E.Checked = False
            C3E.Checked = False
            C4E.Checked = False
        End If
        If EDigit = "2" Then
            C1E.Checked = False
            C2E.Checked = True
            C3E.Checked = False
            C4E.Checked = False
        End If
        If EDigit = "3" Then
            C1E.Checked = True
            C2E.Checked = True
            C3E.Checked = False
            C4E.Checked = False
        End If
        If EDigit = "4" Then
            C1E.Checked = False
            C2E.Checked = False
            C3E.Checked = True
            C4E.Checked = False
        End If
        If EDigit = "5" Then
            C1E.Checked = True
            C2E.Checked = False
            C3E.Checked = True
            C4E.Checked = False
        End If
        If EDigit = "6" Then
            C1E.Checked = False
            C2E.Checked = True
            C3E.Checked = True
            C4E.Checked = False
        End If
        If EDigit = "7" Then
            C1E.Checked = True
            C2E.Checked = True
            C3E.Checked = True
            C4E.Checked = False
        End If
        If EDigit = "8" Then
            C1E.Checked = False
            C2E.Checked = False
            C3E.Checked = False
            C4E.Checked = True
        End If
        If EDigit = "9" Then
            C1E.Checked = True
            C2E.Checked = False
            C3E.Checked = False
            C4E.Checked = True
        End If
        If EDigit = "0" Then
            C1E.Checked = False
            C2E.Checked = False
            C3E.Checked = False
            C4E.Checked = False
        End If
        If EDigit = "A" Then
            C1E.Checked = False
            C2E.Checked = True
            C3E.Checked = False
            C4E.Checked = True
        End If
        If EDigit = "B" Then
            C1E.Checked = True
            C2E.Checked = True
            C3E.Checked = False
            C4E.Checked = True
        End If
        If EDigit = "C" Then
            C1E.Checked = False
            C2E.Checked = False
            C3E.Checked = True
            C4E.Checked = True
        End If
        If EDigit = "D" Then
            C1E.Checked = True
            C2E.Checked = False
            C3E.Checked = True
            C4E.Checked = True
        End If
        If EDigit = "E" Then
            C1E.Checked = False
            C2E.Checked = True
            C3E.Checked = True
            C4E.Checked = True
        End If
        If EDigit = "F" Then
            C1E.Checked = True
            C2E.Checked = True
            C3E.Checked = True
            C4E.Checked = True
        End If
        '' 6
        If F = "1" Then
            ' Column F: for example "B" is 11 = 1 + 2 + 8, so C1F, C2F and C4F are set and C3F
            ' cleared.
            C1F.Checked = True
            C2F.Checked = False
            C3F.Checked = False
            C4F.Checked = False
        End If
        If F = "2" Then
            C1F.Checked = False
            C2F.Checked = True
            C3F.Checked = False
            C4F.Checked = False
        End If
        If F = "3" Then
            C1F.Checked = True
            C2F.Checked = True
            C3F.Checked = False
            C4F.Checked = False
        End If
        If F = "4" Then
            C1F.Checked = False
            C2F.Checked = False
            C3F.Checked = True
            C4F.Checked = False
        End If
        If F = "5" Then
            C1F.Checked = True
            C2F.Checked = False
            C3F.Checked = True
            C4F.Checked = False
        End If
        If F = "6" Then
            C1F.Checked = False
            C2F.Checked = True
            C3F.Checked = True
            C4F.Checked = False
        End If
        If F = "7" Then
            C1F.Checked = True
            C2F.Checked = True
            C3F.Checked = True
            C4F.Checked = False
        End If
        If F = "8" Then
            C1F.Checked = False
            C2F.Checked = False
            C3F.Checked = False
            C4F.Checked = True
        End If
        If F = "9" Then
            C1F.Checked = True
            C2F.Checked = False
            C3F.Checked = False
            C4F.Checked = True
        End If
        If F = "0" Then
            C1F.Checked = False
            C2F.Checked = False
            C3F.Checked = False
            C4F.Checked = False
        End If
        If F = "A" Then
            C1F.Checked = False
            C2F.Checked = True
            C3F.Checked = False
            C4F.Checked = True
        End If
        If F = "B" Then
            C1F.Checked = True
            C2F.Checked = True
            C3F.Checked = False
            C4F.Checked = True
        End If
        If F = "C" Then
            C1F.Checked = False
            C2F.Checked = False
            C3F.Checked = True
            C4F.Checked = True
        End If
        If F = "D" Then
            C1F.Checked = True
            C2F.Checked = False
            C3F.Checked = True
            C4F.Checked = True
        End If
        If F = "E" Then
            C1F.Checked = False
            C2F.Checked = True
            C3F.Checked = True
            C4F.Checked = True
        End If
        If F = "F" Then
            C1F.Checked = True
            C2F.Checked = True
            C3F.Checked = True
            C4F.Checked = True
        End If
        '' 7
        If G = "1" Then
            ' Column G: for example "7" is 1 + 2 + 4, so C1G, C2G and C3G are set and C4G cleared.
            C1G.Checked = True
            C2G.Checked = False
            C3G.Checked = False
            C4G.Checked = False
        End If
        If G = "2" Then
            C1G.Checked = False
            C2G.Checked = True
            C3G.Checked = False
            C4G.Checked = False
        End If
        If G = "3" Then
            C1G.Checked = True
            C2G.Checked = True
            C3G.Checked = False
            C4G.Checked = False
        End If
        If G = "4" Then
            C1G.Checked = False
            C2G.Checked = False
            C3G.Checked = True
            C4G.Checked = False
        End If
        If G = "5" Then
            C1G.Checked = True
            C2G.Checked = False
            C3G.Checked = True
            C4G.Checked = False
        End If
        If G = "6" Then
            C1G.Checked = False
            C2G.Checked = True
            C3G.Checked = True
            C4G.Checked = False
        End If
        If G = "7" Then
            C1G.Checked = True
            C2G.Checked = True
            C3G.Checked = True
            C4G.Checked = False
        End If
        If G = "8" Then
            C1G.Checked = False
            C2G.Checked = False
            C3G.Checked = False
            C4G.Checked = True
        End If
        If G = "9" Then
            C1G.Checked = True
            C2G.Checked = False
            C3G.Checked = False
            C4G.Checked = True
        End If
        If G = "0" Then
            C1G.Checked = False
            C2G.Checked = False
            C3G.Checked = False
            C4G.Checked = False
        End If
        If G = "A" Then
            C1G.Checked = False
            C2G.Checked = True
            C3G.Checked = False
            C4G.Checked = True
        End If
        If G = "B" Then
            C1G.Checked = True
            C2G.Checked = True
            C3G.Checked = False
            C4G.Checked = True
        End If
        If G = "C" Then
            C1G.Checked = False
            C2G.Checked = False
            C3G.Checked = True
            C4G.Checked = True
        End If
        If G = "D" Then
            C1G.Checked = True
            C2G.Checked = False
            C3G.Checked = True
            C4G.Checked = True
        End If
        If G = "E" Then
            C1G.Checked = False
            C2G.Checked = True
            C3G.Checked = True
            C4G.Checked = True
        End If
        If G = "F" Then
            C1G.Checked = True
            C2G.Checked = True
            C3G.Checked = True
            C4G.Checked = True
        End If
        '' 8
        If H = "1" Then
            ' Column H decodes M8, the first character of an eight-digit value. For example "E" is
            ' 14 = 2 + 4 + 8, so C2H, C3H and C4H are set and C1H cleared.
            C1H.Checked = True
            C2H.Checked = False
            C3H.Checked = False
            C4H.Checked = False
        End If
        If H = "2" Then
            C1H.Checked = False
            C2H.Checked = True
            C3H.Checked = False
            C4H.Checked = False
        End If
        If H = "3" Then
            C1H.Checked = True
            C2H.Checked = True
            C3H.Checked = False
            C4H.Checked = False
        End If
        If H = "4" Then
            C1H.Checked = False
            C2H.Checked = False
            C3H.Checked = True
            C4H.Checked = False
        End If
        If H = "5" Then
            C1H.Checked = True
            C2H.Checked = False
            C3H.Checked = True
            C4H.Checked = False
        End If
        If H = "6" Then
            C1H.Checked = False
            C2H.Checked = True
            C3H.Checked = True
            C4H.Checked = False
        End If
        If H = "7" Then
            C1H.Checked = True
            C2H.Checked = True
            C3H.Checked = True
            C4H.Checked = False
        End If
        If H = "8" Then
            C1H.Checked = False
            C2H.Checked = False
            C3H.Checked = False
            C4H.Checked = True
        End If
        If H = "9" Then
            C1H.Checked = True
            C2H.Checked = False
            C3H.Checked = False
            C4H.Checked = True
        End If
        If H = "0" Then
            C1H.Checked = False
            C2H.Checked = False
            C3H.Checked = False
            C4H.Checked = False
        End If
        If H = "A" Then
            C1H.Checked = False
            C2H.Checked = True
            C3H.Checked = False
            C4H.Checked = True
        End If
        If H = "B" Then
            C1H.Checked = True
            C2H.Checked = True
            C3H.Checked = False
            C4H.Checked = True
        End If
        If H = "C" Then
            C1H.Checked = False
            C2H.Checked = False
            C3H.Checked = True
            C4H.Checked = True
        End If
        If H = "D" Then
            C1H.Checked = True
            C2H.Checked = False
            C3H.Checked = True
            C4H.Checked = True
        End If
        If H = "E" Then
            C1H.Checked = False
            C2H.Checked = True
            C3H.Checked = True
            C4H.Checked = True
        End If
        If H = "F" Then
            C1H.Checked = True
            C2H.Checked = True
            C3H.Checked = True
            C4H.Checked = True
        End If

        ' Count1's text is converted to a number for the addition and stored back as text. The
        ' hand-off below happens only when it reads exactly "10".
        Count1.Text = Count1.Text + 1
        ' Count1 starts each cycle at "0", so the tenth tick turns it into "10" and takes this
        ' branch. If it held a number above 10 the test would never match and the hand-off would
        ' not happen. Text that isn't a number makes the addition above throw instead.
        If Count1.Text = "10" Then
            ' ReadModel is stopped before the compose timers start. If both ran, every tick would
            ' reset the checkboxes to the main editor's value and undo the user's clicks. From
            ' here on, the checkboxes are the source and the digits follow them.
            ReadModel.Enabled = False
            ' Reset here as well as on close, so the count is already at zero when Load re-enables
            ' ReadModel.
            Count1.Text = "0"
            ' When the hand-off happens, the checkboxes hold the digits captured at the start of
            ' this tick, which came from the previous tick's load. They match M1..M8 when the main
            ' editor's value didn't change between those two ticks.
            Model1.Enabled = True
            Model2.Enabled = True
            Model3.Enabled = True
            Model4.Enabled = True
            Model5.Enabled = True
            Model6.Enabled = True
            Model7.Enabled = True
            Model8.Enabled = True
            ' ModelAll is enabled together with the digit timers, but each timer ticks separately
            ' on the form's thread. No two handlers ever run at the same time, and Model is
            ' rebuilt from whatever digits the last Model ticks wrote.
            ModelAll.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Apply writes the displayed eight-digit value back to the main editor. The form stays open
    ''' and the compose timers keep running. Until ModelAll has ticked after the load cycle, Model
    ''' still holds its earlier text ("00000000" on first open), so Apply writes nothing then.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Apply does nothing while the load cycle runs, because ReadModel is enabled from Load
        ' until the tenth tick. Model's text is copied with no length or character check, and
        ' since ReadModel stays off afterwards, the written value isn't read back into the
        ' checkboxes.
        If ReadModel.Enabled = False Then Handling.TextBox34.Text = Model.Text
    End Sub
End Class
