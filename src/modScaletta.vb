Imports System.IO

''' <summary>
''' Reads My Documents\scaletta.csv and the dpiSize of ScalettaConfig.xml for the main list
''' (frmScaletta1) and the external list (scalettaExt).
''' </summary>
Module modScaletta
    ' One line an entry in the order of arrival, singer and song separated by ";". The font is
    ' the design size times dpiSize / 100.
    Public Sub CaricaScaletta(ByVal lista As ListView, ByVal dimensioneProgetto As Single)
        Dim path As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        Dim fp As String = path & "\" & "scaletta.csv"
        lista.Font = New Font(lista.Font.FontFamily, dimensioneProgetto * LeggiDpiSize(path) / 100)
        lista.Items.Clear()
        If File.Exists(fp) Then
            For Each riga As String In File.ReadAllLines(fp)
                lista.Items.Add(New ListViewItem(riga.Split(";"c)))
            Next
        End If
    End Sub

    ' dpiSize as frmUtility.ScriviXML writes it; 100 where there is no file or value.
    Private Function LeggiDpiSize(ByVal path As String) As Single
        Dim fp As String = path & "\" & "ScalettaConfig.xml"
        If File.Exists(fp) Then
            Dim dpiSize As XElement = XDocument.Load(fp).Root.Element("dpiSize")
            If dpiSize IsNot Nothing AndAlso IsNumeric(dpiSize.Value) Then Return CSng(dpiSize.Value)
        End If
        Return 100
    End Function
End Module
