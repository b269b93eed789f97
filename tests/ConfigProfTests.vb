Imports Config_Prof
Imports Xunit

' The tests share the module's fields and the default form instances: they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class ConfigProfTests

    ''' <summary>
    ''' These are the project's default form instances, the same ones FrmSetup reaches through
    ''' FormSeriale.Show(), so the tests see what the application code sees.
    ''' </summary>
    Private Shared ReadOnly Forms As Config_Prof.My.MyProject.MyForms = Config_Prof.My.MyProject.Forms

    ' Opens FormSeriale as FrmSetup's Connessioni button does.
    Private Shared Function Apri() As FormSeriale
        Forms.FrmSetup.Show()
        ' PerformClick runs the click handler, which disables FrmSetup and shows FormSeriale, so
        ' the returned instance is already on screen.
        Forms.FrmSetup.Butt_Connessioni.PerformClick()
        Return Forms.FormSeriale
    End Function

    <Fact>
    Sub ComboPorta_SetsAndSavesPort()
        Dim f = Apri()
        f.ComboPorta.SelectedItem = "/dev/ttyUSB1"
        Assert.Equal("/dev/ttyUSB1", Porta_Seriale)
        Assert.Equal("/dev/ttyUSB1", f.SerialPort1.PortName)
        f.Butt_Back.PerformClick()
        Porta_Seriale = Nothing
        ' Clearing the field first makes the final assert depend on what Seriale.txt holds, not on
        ' the value left in memory.
        Leggi_Porta()
        Assert.Equal("/dev/ttyUSB1", Porta_Seriale)
    End Sub

    <Fact>
    Sub ComboBaud_SetsAndSavesRate()
        Dim f = Apri()
        f.ComboBaud.SelectedItem = "57600"
        Assert.Equal(57600, Baud_Rate)
        Assert.Equal(57600, f.SerialPort1.BaudRate)
        f.Butt_Back.PerformClick()
        Baud_Rate = 0
        Leggi_Porta()
        Assert.Equal(57600, Baud_Rate)
    End Sub

    <Fact>
    Sub SavedValues_AreSelectedAtNextOpening_OrNothingWhenNotListed()
        Porta_Seriale = "/dev/ttyUSB0" : Baud_Rate = 19200 : Salva_Porta()
        ' Saving and then reloading sets the fields before FormSeriale opens, which is when the
        ' combos are expected to pick up these values.
        Porta_Seriale = Nothing : Baud_Rate = 0 : Leggi_Porta()
        Dim f = Apri()
        Assert.Equal("/dev/ttyUSB0", f.ComboPorta.SelectedItem)
        Assert.Equal("19200", f.ComboBaud.SelectedItem)
        f.Butt_Back.PerformClick()

        Porta_Seriale = "/dev/ttyUSB9" : Baud_Rate = 4800 : Salva_Porta()
        Leggi_Porta()
        f = Apri()
        ' The combos are expected not to list /dev/ttyUSB9 or 4800, so neither should have a
        ' selection.
        Assert.Equal(-1, f.ComboPorta.SelectedIndex)
        Assert.Equal(-1, f.ComboBaud.SelectedIndex)
        f.Butt_Back.PerformClick()
    End Sub

    <Fact>
    Sub Connessioni_DisablesSetupUntilRitorna()
        Dim f = Apri()
        Assert.False(Forms.FrmSetup.Enabled)
        Assert.True(f.Visible)
        f.Butt_Back.PerformClick()
        ' A disposed default instance is replaced by a new one on next access, so the next Apri
        ' call gets a fresh FormSeriale.
        Assert.True(f.IsDisposed)
        Assert.True(Forms.FrmSetup.Enabled)
    End Sub

    <Fact>
    Sub English_RelabelsSetupAndFormSeriale()
        Forms.FrmSetup.Show()
        Forms.FrmSetup.ComboLingua.SelectedItem = "English"
        Assert.Equal(1, Lingua)
        Assert.Equal("Connections", Forms.FrmSetup.Butt_Connessioni.Text)
        Dim f = Apri()
        Assert.Equal("Connections", f.Text)
        Assert.Equal("COM PORT", f.LabelPorta.Text)
        Assert.Equal("Home", f.Butt_Back.Text)
        f.Butt_Back.PerformClick()
        ' Resetting to Italiano puts Lingua back to 0 for the tests that follow, because they
        ' share the module field.
        Forms.FrmSetup.ComboLingua.SelectedItem = "Italiano"
        Assert.Equal("Connessioni", Forms.FrmSetup.Butt_Connessioni.Text)
    End Sub

End Class
