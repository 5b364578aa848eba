''' <summary>
''' Main window. TextBoxN holds the N-th value after the vehicle's ID in its line of
''' handling.dat; TextBox34 and TextBox35 are the model and handling flags that FormEditor and
''' FormEditorHand edit.
''' </summary>
Public Class Handling

    ' The game's data file, under the folder the program is started from.
    Private Const DataFile As String = "common\data\handling.dat"

    Private Function Field(ByVal N As Integer) As TextBox
        Return Me.Controls.Find("TextBox" & N, True)(0)
    End Function

    ''' <summary>
    ''' The values of a line when it is the line of the vehicle in the Car ID box, else Nothing.
    ''' </summary>
    Private Function CarValues(ByVal Line As String) As String()
        Dim Values() As String = Line.Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
        If Values.Length = 37 AndAlso String.Compare(Values(0), TextBox37.Text, True) = 0 Then
            Return Values
        End If
        Return Nothing
    End Function

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        For Each Line As String In IO.File.ReadAllLines(DataFile)
            Dim Values() As String = CarValues(Line)
            If Values IsNot Nothing Then
                For N As Integer = 1 To 36
                    Field(N).Text = Values(N)
                Next
            End If
        Next
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        TextBox37.Text = ""
        For N As Integer = 1 To 36
            Field(N).Text = ""
        Next
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim Lines() As String = IO.File.ReadAllLines(DataFile)
        For I As Integer = 0 To Lines.Length - 1
            Dim Values() As String = CarValues(Lines(I))
            If Values IsNot Nothing Then
                Lines(I) = Values(0)
                For N As Integer = 1 To 36
                    Lines(I) &= " " & Field(N).Text
                Next
            End If
        Next
        IO.File.WriteAllLines(DataFile, Lines)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Config.ShowDialog()
    End Sub

    ''' <summary>
    ''' Cancel gives an empty answer, which leaves the anim group as it was.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim Anim As String = InputBox("Anim Group:", "Anim Group Editor", TextBox36.Text)
        If Anim <> "" Then
            TextBox36.Text = Anim
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        FormEditor.Show()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        FormEditorHand.Show()
    End Sub
End Class
