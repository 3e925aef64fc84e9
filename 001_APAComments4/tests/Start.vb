Imports System.Drawing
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

    ''' <summary>Starts the part, with the saved comments given as the store's lines, if any.</summary>
    Public Function Word(Optional keepFolder As Boolean = False, Optional saved As String = Nothing) As Host
        Xunit.Assert.StartsWith("/tmp/APAComments4.Tests/", Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments))
        If Not keepFolder AndAlso Directory.Exists(Folder) Then Directory.Delete(Folder, True)
        If saved IsNot Nothing Then
            Directory.CreateDirectory(Folder)
            File.WriteAllText(Path.Combine(Folder, "CustomComments.txt"), saved)
        End If
        Return New Host(GetType(ConnectAPA41).Assembly.Location, Paper)
    End Function

    ''' <summary>Runs ValidatebyFile with the trial file holding the ticks, or with no trial file,
    ''' and tells whether the add-in is then enabled.</summary>
    Public Function ValidatedWith(ticks As String) As Boolean
        Dim addIn As ConnectAPA41 = Start.Word().AddIn
        If ticks IsNot Nothing Then
            Directory.CreateDirectory(Folder)
            File.WriteAllText(Path.Combine(Folder, "GradeAssist41.txt"), ticks)
        End If
        addIn.ValidatebyFile()
        Return addIn.EnableButton(Nothing)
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


    ''' <summary>Asserts one comment, anchored on the anchor with the text, and the paper as it was.</summary>
    Public Sub AssertOneComment(word As Host, anchor As String, text As String)
        Dim comment = Xunit.Assert.Single(word.App.CommentList)
        Xunit.Assert.Equal(anchor, Paper.Substring(comment.Scope.Start, comment.Scope.End - comment.Scope.Start))
        Xunit.Assert.Equal(text, comment.Text)
        Xunit.Assert.Equal(Paper, word.App.Paper)
    End Sub

    Public Sub Press(form As Form, button As String)
        CType(form.Controls(button), Button).PerformClick()
    End Sub
End Module

''' <summary>The tests both parts share, run against each part's ConnectAPA41.</summary>
Partial Public Class ConnectTests
    ''' <summary>Fails when a callback the ribbon names is no method of ConnectAPA41, or when a
    ''' Sub (control As IRibbonControl) of ConnectAPA41 is named by no control.</summary>
    <Xunit.Fact>
    Public Sub EveryCallbackIsNamedByTheRibbon()
        Dim word As Host = Start.Word(saved:="Cite" & vbTab & "Citation needed here.")
        Dim named = word.Ribbon.DescendantsAndSelf().Concat(word.Content(word.Find("RootMenu")).Descendants()).
            Attributes().Where(Function(a) a.Name.LocalName Like "on*" OrElse a.Name.LocalName Like "get*" OrElse
                                   a.Name.LocalName = "loadImage").Select(Function(a) a.Value).ToList()
        Dim methods = GetType(ConnectAPA41).GetMethods()
        For Each name In named
            Xunit.Assert.True(methods.Any(Function(m) m.Name = name), name & " is no method of ConnectAPA41.")
        Next
        For Each method In methods.Where(Function(m) m.ReturnType Is GetType(Void) AndAlso
                                              m.GetParameters().Select(Function(p) p.ParameterType).SequenceEqual({GetType(Microsoft.Office.Core.IRibbonControl)}))
            Xunit.Assert.True(named.Contains(method.Name), method.Name & " is named by no control.")
        Next
    End Sub

    <Xunit.Fact>
    Public Sub PlaceholderImageLoads()
        Dim word As Host = Start.Word()
        Dim image As Bitmap = word.Callback(word.Ribbon.@loadImage, word.Find("GeneralGroup").@image)
        Xunit.Assert.Equal(32, image.Width)
    End Sub
End Class

Partial Public Class TrialTests
    <Xunit.Fact>
    Public Sub PassedTrialTicksSwitchItOff()
        Xunit.Assert.False(ValidatedWith(DateTime.Now.AddDays(-1).Ticks.ToString()))
    End Sub
End Class
