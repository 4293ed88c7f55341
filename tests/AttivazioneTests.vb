''' <summary>
''' Tests the activation form frmScalettaAttivazione and SecurityClass against files in the test's
''' My Documents and a DMI folder that Prova empties before each test. Each test builds and shows a
''' new form, sets up files or fields, then checks labels, button visibility, the contents of
''' Attivazione.xml and the message box text. Clicks that show a message box go through Messaggio,
''' which closes the box and returns its text so the test does not block.
''' </summary>
Public Class AttivazioneTests
    Inherits Prova

    ''' <summary>
    ''' Prova deletes this file before each test, so every test starts with no activation file.
    ''' </summary>
    Private ReadOnly fileAttivazione As String = Path.Combine(Documenti, "Attivazione.xml")

    <Fact>
    Public Sub Load_SenzaFile_CreaFileVuotoENonRegistrato()
        Dim frm As New frmScalettaAttivazione
        frm.Show()

        Dim radice = XDocument.Load(fileAttivazione).Root
        ' With no file present, the form is expected to create one with all three elements empty.
        Assert.Equal({"", "", ""}, {radice.Element("id").Value, radice.Element("email").Value, radice.Element("key").Value})
        Assert.Equal("", frm.IDText.Text)
        Assert.Equal("NOT Registered!", frm.verified2.Text)
        Assert.True(frm.cmdRichiedi.Visible And frm.VerifyBtn.Visible And frm.cmdHowTo.Visible And frm.cmdPaypal.Visible)
        Assert.False(frm.cmdAvvia.Visible)
    End Sub

    <Fact>
    Public Sub Load_ConSerialeEFileDiAltroSeriale_MostraDatiENonRegistrato()
        ' product_serial is what the WMI module reads for Win32_BIOS; the trailing line feed must
        ' be trimmed, as the IDText check below shows.
        File.WriteAllText(Path.Combine(Dmi, "product_serial"), "SN-QUESTO-PC" & vbLf)
        ' The saved id differs from this machine's serial, so the form shows the saved email and
        ' key next to the machine's serial and stays unregistered.
        Call New XElement("Attivazione", New XElement("id", "SN-ALTRO-PC"), New XElement("email", "mario@example.org"),
                     New XElement("key", "CHIAVE-INVENTATA")).Save(fileAttivazione)
        Dim frm As New frmScalettaAttivazione
        frm.Show()

        Assert.Equal("SN-QUESTO-PC", frm.IDText.Text)
        Assert.Equal("mario@example.org", frm.eMailBox.Text)
        Assert.Equal("CHIAVE-INVENTATA", frm.usrKey.Text)
        Assert.Equal("NOT Registered!", frm.verified2.Text)
        Assert.False(frm.cmdAvvia.Visible)
    End Sub

    <Fact>
    Public Sub Convalida_ChiaveSbagliata_RifiutaENonScriveIlFile()
        Dim frm As New frmScalettaAttivazione
        frm.Show()
        Dim prima = File.ReadAllText(fileAttivazione)
        frm.eMailBox.Text = "mario@example.org"
        frm.usrKey.Text = "0123456789ABCDEF"

        ' This key is not the SHA-256 hex of id;email, so it fails; comparing the file text before
        ' and after shows that a rejected key writes nothing.
        Assert.Equal("CODICE NON VALIDO!", Messaggio(AddressOf frm.VerifyBtn.PerformClick))
        Assert.Equal("Invalid Key!", frm.verified2.Text)
        Assert.Equal(prima, File.ReadAllText(fileAttivazione))
        ' Aperto gives Nothing when no visible frmScaletta1 is open, so a failed activation must
        ' not show the main list.
        Assert.Null(Aperto(Of frmScaletta1)())
    End Sub

    <Fact>
    Public Sub SecurityClass_ChiaveVuota_Rifiutata()
        ' The expected key is always 64 hex characters, so an empty key never matches, even when
        ' id and email are empty too.
        Assert.False(New SecurityClass("", "", "").CompareKeys)
        Assert.False(New SecurityClass("SN-QUESTO-PC", "mario@example.org", "").CompareKeys)
    End Sub

    <Fact>
    Public Sub Richiedi_SenzaEmail_AvvisaENonApreNulla()
        Dim frm As New frmScalettaAttivazione
        frm.Show()

        Assert.StartsWith("INSERIRE INDIRIZZO EMAIL!", Messaggio(AddressOf frm.cmdRichiedi.PerformClick))
    End Sub

    <Fact>
    Public Sub IstruzioniAttivazione_ApreFrmHelp1()
        Dim frm As New frmScalettaAttivazione
        frm.Show()
        frm.cmdHowTo.PerformClick()

        Assert.NotNull(Aperto(Of frmHelp1)())
    End Sub

    <Fact>
    Public Sub PathFileAttivazione_SenzaFile_Avvisa()
        ' Called directly on a form that was never shown, after Prova has deleted Attivazione.xml.
        Assert.Equal("il file non esiste", Messaggio(AddressOf New frmScalettaAttivazione().PathFileAttivazione))
    End Sub
End Class
