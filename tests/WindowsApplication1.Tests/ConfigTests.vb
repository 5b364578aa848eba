''' <summary>
''' Checks that OK on the Config dialog puts Portuguese captions on the main window and both flag
''' editors when PT is checked, and English ones otherwise. EN is always set opposite to PT, so each
''' case has exactly one language checked.
''' </summary>
Public Class ConfigTests
    Inherits FormTest

    <Theory>
    <InlineData(True, "ID Carro:", "Ler Dados", "Aplicar")>
    <InlineData(False, "Car ID:", "Read Data", "Apply")>
    Public Sub OkSetsPortugueseCaptionsOnlyWhenPTIsChecked(ByVal Portuguese As Boolean, ByVal CarID As String, ByVal Read As String, ByVal Apply As String)
        NewForms()
        Forms.Handling.Show()
        Forms.Config.Show()
        Forms.Config.PT.Checked = Portuguese
        Forms.Config.EN.Checked = Not Portuguese
        Forms.Config.Button1.PerformClick()
        Assert.Equal(CarID, Forms.Handling.Label34.Text)
        Assert.Equal(Read, Forms.Handling.Button3.Text)
        Assert.Equal(Apply, Forms.FormEditor.Button1.Text)
        Assert.Equal(Apply, Forms.FormEditorHand.Button1.Text)
    End Sub
End Class
