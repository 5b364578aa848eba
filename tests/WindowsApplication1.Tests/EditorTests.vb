''' <summary>
''' The two flag editors, FormEditor on TextBox34 and FormEditorHand on TextBox35.
''' </summary>
Public Class EditorTests
    Inherits FormTest

    ''' <summary>
    ''' TextBox34 holds the model flags that FormEditor edits and TextBox35 the handling flags that
    ''' FormEditorHand edits, so Hand picks both the field and the editor.
    ''' </summary>
    Private Shared Function Flags(ByVal Hand As Boolean) As TextBox
        Return If(Hand, Forms.Handling.TextBox35, Forms.Handling.TextBox34)
    End Function

    Private Shared Function Box(ByVal Hand As Boolean, ByVal Name As String) As CheckBox
        ' The cast gives both branches of If the type Form. Find with True also searches nested
        ' containers, and indexing its result fails the test when no box has that name.
        Dim Editor As Form = If(Hand, CType(Forms.FormEditorHand, Form), Forms.FormEditor)
        Return Editor.Controls.Find(Name, True)(0)
    End Function

    ''' <summary>
    ''' Opens the editor from its Editor button on the main window and by default waits out the
    ''' ten read ticks and a few compose ticks.
    ''' </summary>
    Private Shared Sub Open(ByVal Hand As Boolean, ByVal Value As String, Optional ByVal Wait As Integer = 1600)
        Forms.Handling.Show()
        Forms.Handling.TabControl1.SelectedTab = Forms.Handling.TabPage6
        Flags(Hand).Text = Value
        If Hand Then
            Forms.Handling.Button7.PerformClick()
        Else
            Forms.Handling.Button6.PerformClick()
        End If
        ' Pump lets the editor's timers tick on this thread; a caller passes a shorter wait to act
        ' before reading has finished.
        Pump(Wait)
    End Sub

    Private Shared Sub Apply(ByVal Hand As Boolean)
        If Hand Then
            Forms.FormEditorHand.Button1.PerformClick()
        Else
            Forms.FormEditor.Button1.PerformClick()
        End If
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub EditorLoadsFlagsAndApplyWritesThemBack(ByVal Hand As Boolean)
        NewForms()
        Open(Hand, "8000C0A1")
        ' "1": weight 1 of M1; "A": weights 2 and 8 of M2; "8": weight 8 of M8.
        Assert.True(Box(Hand, "C1A").Checked)
        Assert.False(Box(Hand, "C2A").Checked)
        Assert.True(Box(Hand, "C2B").Checked)
        Assert.True(Box(Hand, "C4B").Checked)
        Assert.False(Box(Hand, "C1B").Checked)
        Assert.True(Box(Hand, "C4H").Checked)
        ' Box names are C, a weight number 1 to 4 for bits 1, 2, 4 and 8, and a letter A to H
        ' counting digits from the right. C2E adds 2 to the fifth digit from the right, so
        ' 8000C0A1 becomes 8002C0A1 once the compose ticks in the wait have run.
        Box(Hand, "C2E").Checked = True
        Pump(400)
        Apply(Hand)
        Assert.Equal("8002C0A1", Flags(Hand).Text)
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub ApplyDuringTheReadPhaseKeepsTheValue(ByVal Hand As Boolean)
        NewForms()
        ' After only 300 ms, Apply comes while reading is still going on, and the field must keep
        ' 10200000. After the rest of the wait, the leading 1 shows as C1H.
        Open(Hand, "10200000", 300)
        Apply(Hand)
        Assert.Equal("10200000", Flags(Hand).Text)
        Pump(1300)
        Assert.True(Box(Hand, "C1H").Checked)
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub ShortValueIsRightAlignedAndZeroFilled(ByVal Hand As Boolean)
        NewForms()
        Open(Hand, "4A3")
        ' The three digits fill the last three places: 3 is A, A is B and 4 is C. That makes C3C,
        ' weight 4 of place C, checked.
        Assert.Equal("000004A3", If(Hand, Forms.FormEditorHand.Model.Text, Forms.FormEditor.Model.Text))
        Assert.True(Box(Hand, "C3C").Checked)
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub NonHexDigitLeavesItsBoxesUnchanged(ByVal Hand As Boolean)
        NewForms()
        ' These boxes are set before the editor opens. Lower-case c and a must leave C1B on and
        ' C2B, C3C off and C4C on, while 3 still sets C1A and C2A.
        Box(Hand, "C1B").Checked = True
        Box(Hand, "C4C").Checked = True
        Open(Hand, "00000ca3")
        Assert.True(Box(Hand, "C1B").Checked)
        Assert.False(Box(Hand, "C2B").Checked)
        Assert.False(Box(Hand, "C3C").Checked)
        Assert.True(Box(Hand, "C4C").Checked)
        Assert.True(Box(Hand, "C1A").Checked)
        Assert.True(Box(Hand, "C2A").Checked)
    End Sub
End Class
