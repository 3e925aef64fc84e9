Imports System.Drawing
Imports System.IO
Imports Xunit

Public Class ConnectTests
    <Fact>
    Public Sub LoadsEnabled()
        Dim word As Host = Start.Word()
        Assert.True(word.Enabled(word.Find("Comment")))
        Assert.False(word.Enabled(word.Find("SwitchedOff")))
        Assert.False(word.Visible(word.Find("RootMenu")))
    End Sub

    <Fact>
    Public Sub BlankCommentOnTheSelection()
        Dim word As Host = Start.Word()
        word.SelectText("The Title")
        Assert.True(word.Click("Comment"))
        AssertOneComment(word, "The Title", "")
    End Sub

    <Fact>
    Public Sub FeedbackCommentIsTypedIntoTheNewComment()
        Dim word As Host = Start.Word()
        word.SelectText("The Title Of My Paper")
        Assert.True(word.Click("TitleLength"))
        AssertOneComment(word, "The Title Of My Paper", "The title should be 12 words or less (Chapter 2, 2.01, p. 23) (Figure 2.1, p. 41).")
    End Sub

    <Fact>
    Public Sub EveryCallbackIsNamedByTheRibbon()
        AssertEveryCallbackIsNamed()
    End Sub

    <Fact>
    Public Sub PlaceholderImageLoads()
        Dim word As Host = Start.Word()
        Dim image As Bitmap = word.Callback(word.Ribbon.@loadImage, word.Find("GeneralGroup").@image)
        Assert.Equal(32, image.Width)
    End Sub
End Class

Public Class SavedCommentTests
    <Fact>
    Public Sub SavedCommentIsInsertedFromTheMenuNextSession()
        Dim word As Host = Start.Word()
        EditComments(word, Sub(dialog)
                               dialog.Controls("LabelBox").Text = "Cite"
                               dialog.Controls("CommentBox").Text = "Citation needed here."
                               Press(dialog, "Add")
                               Press(dialog, "OK")
                           End Sub)
        Assert.True(word.RibbonUI.Invalidated)
        Dim nextSession As Host = Start.Word(keepFolder:=True)
        Assert.True(nextSession.Visible(nextSession.Find("RootMenu")))
        Assert.Equal("Cite", nextSession.Find("CustomComment0").@label)
        nextSession.SelectText("Jane Doe")
        Assert.True(nextSession.Click("CustomComment0"))
        AssertOneComment(nextSession, "Jane Doe", "Citation needed here.")
    End Sub

    <Fact>
    Public Sub CancelLeavesTheSavedComments()
        Dim word As Host = Start.Word()
        EditComments(word, Sub(dialog)
                               dialog.Controls("LabelBox").Text = "Cite"
                               Press(dialog, "Add")
                               Press(dialog, "Cancel")
                           End Sub)
        Assert.False(word.RibbonUI.Invalidated)
        Assert.False(word.Visible(word.Find("RootMenu")))
        Assert.False(File.Exists(Path.Combine(Folder, "CustomComments.txt")))
    End Sub

    <Fact>
    Public Sub UnknownControlHasNoCommentText()
        Dim addIn As ConnectAPA41 = Start.Word().AddIn
        Assert.Equal("", addIn.RootMenuGetCommentText(New RibbonControl("Other", "7")))
    End Sub
End Class

Public Class TrialTests
    <Fact>
    Public Sub NoTrialFileLeavesItEnabled()
        Assert.True(ValidatedWith(Nothing))
    End Sub

    <Fact>
    Public Sub PassedTrialTicksSwitchItOff()
        Assert.False(ValidatedWith(DateTime.Now.AddDays(-1).Ticks.ToString()))
    End Sub
End Class
