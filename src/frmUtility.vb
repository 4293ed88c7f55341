''' <summary>
''' Utility window that checks for or creates an empty scaletta.csv in the user's Documents folder,
''' shows the motherboard serial numbers read through WMI, and opens other forms. The DPI buttons
''' first put the chosen value into lbldpiSize, then ScriviXML writes that label's text to
''' ScalettaConfig.xml in Documents. Afterwards they call the reload handlers on scalettaExt and
''' frmScaletta1, twice each. The exit button shows frmScaletta1 before closing this form.
''' </summary>
Public Class frmUtility

    Sub New()

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().

    End Sub

    Private Sub cmdVerificaFile_Click(sender As System.Object, e As System.EventArgs) Handles cmdVerificaFile.Click
        Dim path As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        Dim fn As String = "scaletta.csv"
        Dim fp As String = path & "\" & fn


        If System.IO.File.Exists(fp) = False Then
            ' File.Create returns an open stream, and disposing it at once leaves an empty file
            ' that is not held open.
            System.IO.File.Create(fp).Dispose()
            MsgBox("Il file " & fp & " è stato creato")
        Else
            MsgBox("Il file " & fp & " è presente")
        End If
    End Sub

    Private Sub cmdEsci_Click(sender As System.Object, e As System.EventArgs) Handles cmdEsci.Click
        frmScaletta1.Show()
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        lblSystemSerialNumbers.Text = SystemSerialNumber()
    End Sub

#Region "Serial number madre-scheda"
    Private Function SystemSerialNumber() As String
        Dim SerNum As String = ""
        Dim wmiBaseBrd As Object
        Dim baseBoards As Object

        ' The WMI moniker is late-bound through Object, so the calls below are resolved at run
        ' time.
        wmiBaseBrd = GetObject("WinMgmts:")

        baseBoards = wmiBaseBrd.InstancesOf("Win32_BaseBoard")

        For Each baseBoard In baseBoards
            ' Each serial gets a leading ", ", so for one board "ABC" this builds ", ABC".
            SerNum = SerNum & ", " & baseBoard.SerialNumber
        Next

        ' Mid from position 3 drops the leading ", ", turning ", ABC" into "ABC". With no boards
        ' the result stays empty.
        If Len(SerNum) > 0 Then SerNum = Mid(SerNum, 3)

        SystemSerialNumber = SerNum
    End Function
#End Region

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        frmScalettaAttivazione.Show()
    End Sub

    ''
    ''  Salvataggio impostazioni
    ''  25/02/2015
#Region "Ricarica impostazioni Selezionate"

    ''' <summary>
    ''' Writes a root Configurazione with one dpiSize child, replacing any existing file on every
    ''' save.
    ''' </summary>
    Public Sub ScriviXML()
        Dim path As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        Dim fn As String = "ScalettaConfig.xml"
        Dim fp As String = path & "\" & fn

        Dim xDoc As New System.Xml.Linq.XDocument()
        Dim xDichiarazione As New System.Xml.Linq.XElement("Configurazione")

        xDichiarazione.Add(New System.Xml.Linq.XElement("dpiSize", lbldpiSize.Text))

        xDoc.Add(xDichiarazione)
        xDoc.Save(fp)
    End Sub

    ' Salva le impostazioni su XML
    ' DPI
    Private Sub cmd100_Click(sender As System.Object, e As System.EventArgs) Handles cmd100.Click
        ' The number becomes the label text "100". ScriviXML reads that label, so this assignment
        ' must come first.
        lbldpiSize.Text = 100
        ScriviXML()
        scalettaExt.cmdReload_Click(Nothing, Nothing)
        scalettaExt.cmdReload_Click(Nothing, Nothing)
        frmScaletta1.cmdOrdineArrivo_Click(Nothing, Nothing)
        frmScaletta1.cmdOrdineArrivo_Click(Nothing, Nothing)
    End Sub

    ' DPI
    Private Sub cmd125_Click(sender As System.Object, e As System.EventArgs) Handles cmd125.Click
        lbldpiSize.Text = 125
        ScriviXML()
        scalettaExt.cmdReload_Click(Nothing, Nothing)
        scalettaExt.cmdReload_Click(Nothing, Nothing)
        frmScaletta1.cmdOrdineArrivo_Click(Nothing, Nothing)
        frmScaletta1.cmdOrdineArrivo_Click(Nothing, Nothing)
    End Sub

#End Region

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("DpiScaling")
    End Sub
End Class
