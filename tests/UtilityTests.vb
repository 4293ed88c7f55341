Imports System.Reflection

Public Class UtilityTests
    Inherits Prova

    ''' <summary>
    ''' Each test gets a new frmUtility, shown in the constructor and disposed by Prova afterwards.
    ''' </summary>
    Private ReadOnly frm As New frmUtility

    Public Sub New()
        frm.Show()
    End Sub

    <Fact>
    Public Sub ControllaFile_CreaScalettaVuotaPoiLaTrova()
        ' Built with "\" as the program builds its paths, so the expected message text matches
        ' exactly.
        Dim fp = Documenti & "\scaletta.csv"

        Assert.Equal("Il file " & fp & " è stato creato", Messaggio(AddressOf frm.cmdVerificaFile.PerformClick))
        ' The first click creates the file empty; the second click then finds it.
        Assert.Equal(0, New FileInfo(Path.Combine(Documenti, "scaletta.csv")).Length)
        Assert.Equal("Il file " & fp & " è presente", Messaggio(AddressOf frm.cmdVerificaFile.PerformClick))
    End Sub

    <Fact>
    Public Sub EsciDaUtility_MostraLaScaletta()
        frm.cmdEsci.PerformClick()

        Assert.NotNull(Aperto(Of frmScaletta1)())
        Assert.True(frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub SystemSN_MostraIlSerialeDellaScheda()
        frm.Button1.PerformClick()
        ' With no board_serial in the DMI folder the query returns no instance, and the label
        ' stays empty.
        Assert.Equal("", frm.lblSystemSerialNumbers.Text)

        ' The searcher trims the trailing line feed before the serial reaches the label.
        File.WriteAllText(Path.Combine(Dmi, "board_serial"), "MB-4242" & vbLf)
        frm.Button1.PerformClick()
        Assert.Equal("MB-4242", frm.lblSystemSerialNumbers.Text)
    End Sub

    <Fact>
    Public Sub StatusAttivazione_MostraLaSchermataDiAttivazione()
        frm.Button3.PerformClick()

        Assert.NotNull(Aperto(Of frmScalettaAttivazione)())
    End Sub

    <Fact>
    Public Sub Dpi125_ScriveLaConfigurazioneEIngrandisceEntrambeLeListe()
        ' Takes the default instances through My.Forms, since those are the lists whose fonts are
        ' checked.
        Dim liste = {Global.ScalettaDalbeZa.My.MyProject.Forms.frmScaletta1.lvScaletta, Global.ScalettaDalbeZa.My.MyProject.Forms.scalettaExt.lvScaletta}
        frm.cmd100.PerformClick()
        Dim a100 = liste.Select(Function(l) l.Font.Size).ToArray()
        frm.cmd125.PerformClick()

        Assert.Equal("125", XDocument.Load(Path.Combine(Documenti, "ScalettaConfig.xml")).Root.Element("dpiSize").Value)
        ' CaricaScaletta multiplies the design size by dpiSize / 100, so 125 gives 1.25 times the
        ' size at 100: 12 points become 15 on the main list and 20 become 25 on the external one.
        Assert.Equal(a100.Select(Function(s) s * 1.25F), liste.Select(Function(l) l.Font.Size))
    End Sub

    <Fact>
    Public Sub LinkDpi_AvviaDpiScalingDalPath()
        Dim cartella = Directory.CreateDirectory(Path.Combine(Dmi, "bin")).FullName
        Dim segno = Path.Combine(cartella, "avviato")
        ' A shell script named DpiScaling, put first on PATH, touches a marker file when it runs,
        ' so the test sees the launch.
        File.WriteAllText(Path.Combine(cartella, "DpiScaling"), "#!/bin/sh" & vbLf & "touch '" & segno & "'" & vbLf)
        Process.Start("chmod", "+x " & Path.Combine(cartella, "DpiScaling")).WaitForExit()
        Dim percorso = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", cartella & ":" & percorso)
        Try
            ' OnLinkClicked is protected, so reflection raises LinkClicked as a user's click
            ' would.
            GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance) _
                .Invoke(frm.LinkLabel1, {New LinkLabelLinkClickedEventArgs(frm.LinkLabel1.Links(0))})
        Finally
            ' PATH is restored even if the click throws, so later tests never find the script.
            Environment.SetEnvironmentVariable("PATH", percorso)
        End Try

        Dim attesa = Stopwatch.StartNew()
        ' The process runs on its own, so the test polls for the marker for up to ten seconds.
        Do Until File.Exists(segno) OrElse attesa.Elapsed.TotalSeconds > 10
            Threading.Thread.Sleep(50)
        Loop
        Assert.True(File.Exists(segno))
    End Sub
End Class
