''' <summary>
''' Setup window: on load it reads the saved port and rate, then sets the language combo from
''' Lingua, and its Connessioni button opens FormSeriale while this form stays disabled.
''' </summary>
Public Class FrmSetup

    Private Sub FrmSetup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Leggi_Porta()
        ' Selecting the language relabels the form through ComboLingua_SelectedIndexChanged.
        ComboLingua.SelectedIndex = Lingua
    End Sub

    Sub Select_Lingua()
        If Lingua = 0 Then
            Butt_Connessioni.Text = "Connessioni"
            Me.Text = "Configurazione"
        Else
            Butt_Connessioni.Text = "Connections"
            Me.Text = "Setup"
        End If
    End Sub

    ''' <summary>
    ''' FormSeriale's Ritorna button enables FrmSetup again.
    ''' </summary>
    Private Sub Butt_Connessioni_Click(sender As Object, e As EventArgs) Handles Butt_Connessioni.Click
        Me.Enabled = False
        FormSeriale.Show()
    End Sub

    Private Sub ComboLingua_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboLingua.SelectedIndexChanged
        ' The selected index becomes the shared Lingua, so the combo's items must follow
        ' Select_Lingua's order, with index 0 for Italian.
        Lingua = ComboLingua.SelectedIndex
        Select_Lingua()
    End Sub

End Class
