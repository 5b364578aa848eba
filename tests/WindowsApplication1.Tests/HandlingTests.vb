''' <summary>
''' Read Data, Save changes and Close Data on a handling.dat written into a new current folder.
''' </summary>
Public Class HandlingTests
    Inherits FormTest

    ''' <summary>
    ''' The reader accepts only 37 tokens, an ID and 36 values; the last four land in TextBox33 to
    ''' TextBox36.
    ''' </summary>
    Private Const First As String = "FIRST 1500.0 8.0 85 0.0 0.0 -0.1 0.0 5 0.2 1.0 150.0 0.8 0.55 35.0 1.8 1.6 20.0 20.0 0.14 0.49 2.0 1.2 1.3 0.12 -0.14 0.0 0.5 1.0 1.0 0.8 1.0 0.0 25000 440010 10400000 std_car"
    ''' <summary>
    ''' Tabs and a double space check that reading splits on both and drops empty entries.
    ''' </summary>
    Private Const Second As String = "SECOND" & vbTab & "2400.0  9.0 85 0.0 0.0 0.0 0.0 4 0.22 1.0 140.0 0.7 0.6 35.0 1.7 1.5 19.0 21.0 0.15 0.47 1.8 1.0 1.4 0.15 -0.16 0.0 0.5 0.9 0.9 0.7 1.1 0.0 30000" & vbTab & "220041 4000001 van"
    ''' <summary>
    ''' A line starting with ; splits to fewer than 37 tokens, so it matches no ID and is written
    ''' back unchanged.
    ''' </summary>
    Private Shared ReadOnly Lines() As String = {"; mass, drag multiplier", First, "; anim group", Second}

    Private Shared Function DataFile() As String
        Return IO.Path.Combine("common", "data", "handling.dat")
    End Function

    Private Shared Sub Read(ByVal ID As String)
        ' A new GUID folder per call keeps one test's saved file from reaching another. The
        ' current directory moves there because the program opens its data file by a relative
        ' path.
        Dim Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString())
        IO.Directory.CreateDirectory(IO.Path.Combine(Folder, "common", "data"))
        Environment.CurrentDirectory = Folder
        IO.File.WriteAllLines(DataFile(), Lines)
        NewForms()
        Forms.Handling.Show()
        Forms.Handling.TextBox37.Text = ID
        Forms.Handling.Button3.PerformClick()
    End Sub

    <Fact>
    Public Sub ReadDataFillsTheFieldsOfTheVehicleWithThatID()
        ' The lower-case ID still finds SECOND because the match ignores case.
        Read("second")
        Assert.Equal("2400.0", Forms.Handling.TextBox1.Text)
        Assert.Equal("30000", Forms.Handling.TextBox33.Text)
        Assert.Equal("220041", Forms.Handling.TextBox34.Text)
        Assert.Equal("4000001", Forms.Handling.TextBox35.Text)
        Assert.Equal("van", Forms.Handling.TextBox36.Text)
    End Sub

    <Fact>
    Public Sub SaveChangesRewritesOnlyThatVehiclesLine()
        Read("SECOND")
        Forms.Handling.TextBox1.Text = "2500.0"
        Forms.Handling.TabControl1.SelectedTab = Forms.Handling.TabPage7
        Forms.Handling.Button5.PerformClick()
        Dim Saved() As String = IO.File.ReadAllLines(DataFile())
        ' Only the matching line is rebuilt, as its ID plus the 36 fields joined by single spaces,
        ' so SECOND, a tab, 2400.0, two spaces and 9.0 come back as SECOND 2500.0 9.0. The other
        ' three lines are kept as they were.
        Assert.Equal(New String() {Lines(0), First, Lines(2), Second.Replace("2400.0", "2500.0").Replace(vbTab, " ").Replace("  ", " ")}, Saved)
        Forms.Handling.TextBox1.Text = ""
        ' Reading again after clearing the field shows that the rewritten line still has 37 tokens
        ' and holds the new value.
        Forms.Handling.Button3.PerformClick()
        Assert.Equal("2500.0", Forms.Handling.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub CloseDataEmptiesTheFields()
        Read("FIRST")
        Forms.Handling.Button2.PerformClick()
        Assert.Equal("", Forms.Handling.TextBox37.Text)
        Assert.Equal("", Forms.Handling.TextBox1.Text)
        Assert.Equal("", Forms.Handling.TextBox36.Text)
    End Sub

    <Fact>
    Public Sub ReadDataOfAnIDThatIsNotInTheFileLeavesTheFields()
        Read("FIRST")
        Forms.Handling.TextBox37.Text = "THIRD"
        ' Read Data writes the fields only for a matching line, so an unknown ID leaves FIRST's
        ' values in place.
        Forms.Handling.Button3.PerformClick()
        Assert.Equal("1500.0", Forms.Handling.TextBox1.Text)
        Assert.Equal("std_car", Forms.Handling.TextBox36.Text)
    End Sub

    <Theory>
    <InlineData(True, "truck")>
    <InlineData(False, "van")>
    Public Sub AnimGroupEditorPutsTheAnswerAndCancelKeepsTheValue(ByVal Accept As Boolean, ByVal Expected As String)
        NewForms()
        Forms.Handling.Show()
        Forms.Handling.TabControl1.SelectedTab = Forms.Handling.TabPage6
        Forms.Handling.TextBox36.Text = "van"
        ' Button4's InputBox is modal and blocks PerformClick, so a UI-thread timer answers it
        ' from inside the dialog's message loop. The timer stops at its first tick, so it answers
        ' only once.
        Dim Answer As New Timer()
        Answer.Interval = 300
        AddHandler Answer.Tick, Sub()
                                    Answer.Stop()
                                    ' The InputBox, opened after Forms.Handling.
                                    Dim Dialog As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                                    If Accept Then
                                        For Each Field As Control In Dialog.Controls
                                            If TypeOf Field Is TextBox Then Field.Text = "truck"
                                        Next
                                        CType(Dialog.AcceptButton, Button).PerformClick()
                                    Else
                                        ' Cancel makes InputBox return an empty string, which
                                        ' Button4 ignores, so the field keeps van.
                                        CType(Dialog.CancelButton, Button).PerformClick()
                                    End If
                                End Sub
        Answer.Start()
        Forms.Handling.Button4.PerformClick()
        Assert.Equal(Expected, Forms.Handling.TextBox36.Text)
    End Sub
End Class
