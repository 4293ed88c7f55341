Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts with no file of the program in My Documents (the HOME that the test command
''' gives the test process), with DMI_ID_DIR at an empty folder of its own, and ends with its forms
''' disposed.
''' </summary>
Public MustInherit Class Prova
    Implements IDisposable

    Protected ReadOnly Documenti As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
    Protected ReadOnly Dmi As String = Path.Combine(Documenti, Path.GetRandomFileName())

    Protected Sub New()
        ' Never the real My Documents of the person who runs the tests.
        Assert.StartsWith(Path.GetTempPath(), Documenti)
        For Each nome In {"Attivazione.xml", "scaletta.csv", "ScalettaConfig.xml"}
            File.Delete(Path.Combine(Documenti, nome))
        Next
        Directory.CreateDirectory(Dmi)
        Environment.SetEnvironmentVariable("DMI_ID_DIR", Dmi)
    End Sub

    ' Runs azione, closes the message box that it shows and gives its text (Nothing if none).
    Protected Shared Function Messaggio(ByVal azione As Action) As String
        Dim testo As String = Nothing
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each f As Form In Application.OpenForms
                        If f.GetType().Name = "MessageBoxForm" Then
                            testo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                            f.Close()
                            Exit For
                        End If
                    Next
                End Sub
            timer.Start()
            azione()
        End Using
        Return testo
    End Function

    Protected Shared Function Aperto(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().SingleOrDefault(Function(f) f.Visible)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub
End Class
