''' <summary>
''' Main window. TextBoxN holds the N-th value after the vehicle's ID in its line of
''' handling.dat; TextBox34 and TextBox35 are the model and handling flags that FormEditor and
''' FormEditorHand edit.
''' </summary>
Public Class Handling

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
