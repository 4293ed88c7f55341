' Shows and checks this machine's activation state. On load it reads the BIOS serial number
' through WMI into the ID box, makes sure Attivazione.xml exists in the user's Documents folder,
' copies its id, email and key into the form, and tests them with SecurityClass.CompareKeys. The
' form counts as registered only when the stored id equals the current serial and CompareKeys is
' True. Verifying a typed key writes all three fields to the same file and opens frmScaletta1. The
' file path is built separately in three methods, so a rename must change each of them.
Imports System.Management
Imports System.IO
Imports System.Environment.SpecialFolder
Imports System.Xml

Public Class frmScalettaAttivazione
    ''' <summary>
    ''' Rebuilt from the current text boxes on every load and verify click, so CompareKeys always
    ''' reflects what is on screen at that moment.
    ''' </summary>
    Dim Security As SecurityClass
    ''' <summary>
    ''' Holds the last serial number the BIOS query returned; stays empty if the query yields no
    ''' rows.
    ''' </summary>
    Dim CPUID As String = String.Empty
    Dim objMOS As ManagementObjectSearcher 'creo oggetto
    Dim objMOC As ManagementObjectCollection 'collezione
    Dim objMO As ManagementObject 'CPUID
    'Creare percorso file 
    Public Sub PathFileAttivazione()

        ' Only reports a missing file; creating it is left to the load handler.
        Dim percorso As String = (Environment.GetFolderPath(MyDocuments))
        Dim nomeFile As String = "Attivazione.xml"
        Dim fileInput As String = percorso & "\" & nomeFile

        If Not File.Exists(fileInput) Then
            MsgBox("il file non esiste")

        End If
    End Sub
    'Scrivi attivazione
    Public Sub ScriviXML()
        Dim percorso As String = (Environment.GetFolderPath(MyDocuments))
        Dim file As String = "Attivazione.xml"
        ' Same Documents path the load handler reads, so saved values come back on the next start.
        Dim fileInput As String = percorso & "\" & file
        'crea documento XML
        Dim newdoc As XDocument = New XDocument
        Dim XmlRoot As XElement = New XElement("Attivazione")
        ' Stores the current serial as id; on load it is compared with the freshly read serial, so
        ' a file copied to a machine with another serial shows NOT Registered.
        XmlRoot.Add(New XElement("id", Me.IDText.Text))
        XmlRoot.Add(New XElement("email", Me.eMailBox.Text))
        XmlRoot.Add(New XElement("key", Me.usrKey.Text))
        newdoc.Add(XmlRoot)
        'salva il file XML corrente
        newdoc.Save(fileInput)
    End Sub
    'Verifica chiave di attivazione corretta
    Private Sub VerifyBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerifyBtn.Click
        Security = New SecurityClass(IDText.Text, eMailBox.Text, usrKey.Text)
        ' Turns the Boolean into label text, e.g. True becomes "Valid Key!".
        verified2.Text = Security.CompareKeys.ToString.Replace("False", "Invalid Key!").Replace("True", "Valid Key!")
        If Security.CompareKeys = True Then
            MessageBox.Show("Valid")
        End If
        If Security.CompareKeys = True Then
            ' Saves before switching forms, so the file holds exactly the key that just passed
            ' CompareKeys.
            ScriviXML()
            MsgBox("Attendere...")
            Me.Hide()
            My.Forms.frmScaletta1.Show()
            MsgBox("Congratulazioni! Il software è attivo!" & vbCrLf & "RIAVVIA IL PROGRAMMA!")
        Else
            MsgBox("CODICE NON VALIDO!")
        End If

    End Sub
    'Richiedi chiave attivazione
    Private Sub cmdRichiedi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRichiedi.Click
        Dim messaggio As String
        messaggio = "Procedere con il pagamento per ricevere il codice di attivazione del programma."
        ' The email is required because it travels as a query parameter to the registration page.
        If eMailBox.Text = "" Then
            MsgBox("INSERIRE INDIRIZZO EMAIL!" & vbCrLf & "*Deve essere lo stesso che utilizzerete per il pagamento Paypal.")
        Else
            Dim LinkPaypal As String
            ' ID and email are escaped so characters such as & cannot split the query string, e.g.
            ' "a&b" becomes "a%26b".
            LinkPaypal = "http://www.karaoke-shop.example/test/register-scaletta.php?&idcomp=" & Uri.EscapeDataString(Me.IDText.Text) & "&email=" & Uri.EscapeDataString(Me.eMailBox.Text) & "&conferma=" & (messaggio) & ""
            Process.Start(LinkPaypal)
        End If
    End Sub
    Private Sub cmdAvvia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAvvia.Click
        Me.Hide()
        My.Forms.frmScaletta1.Show()
        ' Only reachable in the registered state, where this is the sole visible button.
        My.Forms.frmUtility.Close()
    End Sub
    ''STATO ATTIVAZIONE
    Private Sub frmScalettaAttivazione_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'CPUID
        Dim query As New SelectQuery("Win32_bios")
        Dim searcher As New ManagementObjectSearcher(query)
        Dim item As New ManagementObject
        ' With several BIOS rows, the last serial overwrites the earlier ones.
        For Each item In searcher.Get()
            CPUID = item("serialnumber").ToString()
            IDText.Text = CPUID
        Next
        'attivazione
        Dim percorso As String = Environment.GetFolderPath(MyDocuments)
        Dim nomeFile As String = "Attivazione.xml"
        Dim fileInput As String = percorso & "\" & nomeFile
        If Not File.Exists(fileInput) Then 'crea file se  non esiste
            ' Disposing the stream releases the handle so the Save below can write the file.
            File.Create(fileInput).Dispose()
            'crea documento XML
            Dim newdoc As XDocument = New XDocument
            Dim XmlRoot As XElement = New XElement("Attivazione")
            ' A new file has no stored id; ScriviXML fills it only after a successful
            ' verification.
            XmlRoot.Add(New XElement("id", ""))
            XmlRoot.Add(New XElement("email", Me.eMailBox.Text))
            XmlRoot.Add(New XElement("key", ""))
            newdoc.Add(XmlRoot) 'aggiungo tutto sotto la radice
            'salva il file
            newdoc.Save(fileInput)
        End If
        If File.Exists(fileInput) Then 'se esiste
            Dim xdoc As New XmlDocument()
            xdoc.Load(fileInput)
            ' Selects the root element; SelectSingleNode returns Nothing for a missing child, and
            ' reading InnerText on that throws.
            Dim nodeList As XmlNodeList = xdoc.DocumentElement.SelectNodes("/Attivazione")
            Dim id_name, email, key As String
            id_name = "" : email = ""
            key = ""
            For Each n As XmlNode In nodeList
                id_name = n.SelectSingleNode("id").InnerText
                email = n.SelectSingleNode("email").InnerText
                key = n.SelectSingleNode("key").InnerText
                Me.eMailBox.Text = email
                Me.usrKey.Text = key
                ' txtKey1 holds the stored id for the machine check below.
                Me.txtKey1.Text = id_name
            Next
            'confronta chiave di attivazione
            Security = New SecurityClass(Me.IDText.Text, Me.eMailBox.Text, Me.usrKey.Text)
            Me.verified2.Text = Security.CompareKeys.ToString.Replace("False", "Invalid Key!").Replace("True", "Valid Key!")
            ' And evaluates both sides, so CompareKeys runs even when the ids differ.
            If Me.txtKey1.Text = Me.IDText.Text And Security.CompareKeys = True Then
                verified2.Text = "Registered!"
                eMailBox.ReadOnly = True
                usrKey.ReadOnly = True
                cmdHowTo.Visible = False
                cmdPaypal.Visible = False
                cmdRichiedi.Visible = False
                VerifyBtn.Visible = False
                ' Registered state locks email and key and leaves only the start button.
                cmdAvvia.Visible = True
            Else
                verified2.Text = "NOT Registered!"
                cmdHowTo.Visible = True
                cmdPaypal.Visible = True
                cmdRichiedi.Visible = True
                VerifyBtn.Visible = True
                cmdAvvia.Visible = False
                eMailBox.ReadOnly = False
                usrKey.ReadOnly = False
            End If
        Else
            verified2.Text = "NOT Registered!"
            cmdAvvia.Visible = False
        End If
    End Sub
    Private Sub cmdHowTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHowTo.Click
        My.Forms.frmHelp1.Show()
    End Sub

    Private Sub cmdPaypal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPaypal.Click
        ' Opens the payment page in the default browser.
        System.Diagnostics.Process.Start("https://www.paypal.com/cgi-bin/webscr?cmd=_s-xclick&hosted_button_id=YOUR_BUTTON_ID")
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

    End Sub
End Class
