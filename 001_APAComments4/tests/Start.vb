Imports System.IO
Imports System.Windows.Forms

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Starts the part in the Word stand-in, with the add-in's Documents folder emptied.</summary>
Module Start
    Public Const Paper As String = "Running head: APA STYLE" & vbLf & "The Title Of My Paper" & vbLf & "Jane Doe"

    Public ReadOnly Property Folder As String
        Get
            Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Veldafen, Inc")
        End Get
    End Property

    Public Function Word(Optional keepFolder As Boolean = False) As Host
        Xunit.Assert.StartsWith("/tmp/APAComments4.Tests/", Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments))
        If Not keepFolder AndAlso Directory.Exists(Folder) Then Directory.Delete(Folder, True)
        Return New Host(GetType(ConnectAPA41).Assembly.Location, Paper)
    End Function

    ''' <summary>Presses EditComments and, once its dialog is up, does the action on it.</summary>
    Public Sub EditComments(word As Host, action As Action(Of Form))
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       If Application.OpenForms.Count = 0 Then Return
                                       timer.Stop()
                                       action(Application.OpenForms(0))
                                   End Sub
            timer.Start()
            word.Click("EditComments")
        End Using
    End Sub

    Public Sub Press(form As Form, button As String)
        CType(form.Controls(button), Button).PerformClick()
    End Sub
End Module
