''' <summary>
''' Relabels the user interface of other forms in Portuguese. When Button1 is clicked and PT is
''' checked, it writes fixed captions into the Handling form's title, tabs, group boxes, labels and
''' buttons, then into the Button1 of FormEditor and FormEditorHand. Those forms are reached through
''' their My.Forms default instances, so the text goes to whichever instance each property holds,
''' and one is created if none exists yet. The form's own load handler does nothing.
''' </summary>
Public Class Config

    ''' <summary>
    ''' The captions are plain property assignments, so they last only as long as those form
    ''' instances do. A form that is disposed and then recreated through My.Forms shows its designer
    ''' captions again. Clicking twice simply rewrites the same text.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' With PT unchecked the click changes nothing. No branch puts other captions back, so
        ' unchecking PT after applying leaves the Portuguese text in place.
        If PT.Checked = True Then


            ' Only Text properties are set. Control names such as Label34 or TabPage1 must match
            ' the Handling form's designer, and the order of these assignments does not affect the
            ' result.
            My.Forms.Handling.Text = "Manipulação Editor - GTA IV  by Tiago Moreno (Beta)"
            My.Forms.Handling.Label34.Text = "ID Carro:"
            My.Forms.Handling.Button3.Text = "Ler Dados"
            My.Forms.Handling.Button2.Text = "Fechar Dados"
            My.Forms.Handling.TabPage1.Text = "Peso"
            My.Forms.Handling.TabPage2.Text = "Transmissão"
            My.Forms.Handling.TabPage3.Text = "Suspensão"
            My.Forms.Handling.TabPage4.Text = "Travões e tração"
            My.Forms.Handling.TabPage5.Text = "Danos"
            My.Forms.Handling.TabPage6.Text = "Vários"
            My.Forms.Handling.TabPage7.Text = "Guardar"
            My.Forms.Handling.TabPage8.Text = "Sobre"

            My.Forms.Handling.GroupBox1.Text = "Peso"
            My.Forms.Handling.Label10.Text = "Peso(Kg):"
            My.Forms.Handling.Label9.Text = "Multiplicador Drag:"
            My.Forms.Handling.GroupBox2.Text = "Centro do Pêso"
            My.Forms.Handling.Label8.Text = "X:"
            My.Forms.Handling.Label7.Text = "Y:"
            My.Forms.Handling.Label6.Text = "Z:"

            My.Forms.Handling.GroupBox3.Text = "Transmissão"
            My.Forms.Handling.Label15.Text = "Bias:"
            My.Forms.Handling.Label14.Text = "Modanças:"
            My.Forms.Handling.Label13.Text = "Força:"
            My.Forms.Handling.Label12.Text = "Inércia:"
            My.Forms.Handling.Label11.Text = "Velocidade(Km/h):"

            My.Forms.Handling.GroupBox4.Text = "Suspensão"
            My.Forms.Handling.Label18.Text = "Força:"
            My.Forms.Handling.Label20.Text = "Comp Damp:"
            My.Forms.Handling.Label22.Text = "Rebound Damp:"
            My.Forms.Handling.Label21.Text = "Limite superior:"
            My.Forms.Handling.Label19.Text = "Limite Inferior:"
            My.Forms.Handling.Label16.Text = "Aumentar:"
            My.Forms.Handling.Label17.Text = "Bias:"

            My.Forms.Handling.GroupBox5.Text = "Travões"
            My.Forms.Handling.Label30.Text = "Força:"
            My.Forms.Handling.Label29.Text = "Bias:"

            My.Forms.Handling.GroupBox6.Text = "Tração"
            My.Forms.Handling.Label28.Text = "Curva Max:"
            My.Forms.Handling.Label27.Text = "Curva Min:"
            My.Forms.Handling.Label26.Text = "Curva Lateral:"
            My.Forms.Handling.Label23.Text = "Curva Longitudinal:"
            My.Forms.Handling.Label25.Text = "Spring Delta Max:"
            My.Forms.Handling.Label24.Text = "Bias:"

            My.Forms.Handling.GroupBox7.Text = "Danos"
            My.Forms.Handling.Label35.Text = "Colisão:"
            My.Forms.Handling.Label33.Text = "Armas:"
            My.Forms.Handling.Label32.Text = "Deformador:"
            My.Forms.Handling.Label31.Text = "Motor:"

            My.Forms.Handling.GroupBox8.Text = "Vários"
            My.Forms.Handling.Label42.Text = "Por cento submerso:"
            My.Forms.Handling.Label39.Text = "Bloqueio da direcção:"
            My.Forms.Handling.Label38.Text = "Dist.desl.do assento:"
            My.Forms.Handling.Label36.Text = "Valor Monetário:"


            My.Forms.Handling.GroupBox9.Text = "Animação Grupo"
            My.Forms.Handling.Label37.Text = "Animação Grupo:"
            My.Forms.Handling.Button4.Text = "Animação Grupo Editor:"

            My.Forms.Handling.GroupBox10.Text = "Flags"
            My.Forms.Handling.Label41.Text = "Modelo Flags:"
            My.Forms.Handling.Label40.Text = "Manipulação Flags:"
            My.Forms.Handling.Button5.Text = "Guardar alterações"

            ' FormEditor and FormEditorHand have only their Button1 caption changed.
            My.Forms.FormEditor.Button1.Text = "Aplicar"
            My.Forms.FormEditorHand.Button1.Text = "Aplicar"
        End If
    End Sub

    ''' <summary>
    ''' Nothing is read or set when this form opens, so PT starts in whatever state the designer
    ''' gives it.
    ''' </summary>
    Private Sub Config_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
