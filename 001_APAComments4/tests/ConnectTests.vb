Imports System.IO
Imports Xunit

Public Class ConnectTests
    <Fact>
    Public Sub LoadsEnabled()
        Dim word As Host = Start.Word()
        Assert.True(word.Enabled(word.Find("Comment")))
        Assert.False(word.Enabled(word.Find("SwitchedOff")))
        ' With no saved comments, RootMenu stays hidden; SavedCommentTests shows it becomes
        ' visible once a comment is saved and kept.
        Assert.False(word.Visible(word.Find("RootMenu")))
    End Sub

    <Fact>
    Public Sub BlankCommentOnTheSelection()
        Dim word As Host = Start.Word()
        ' The selected text is the range the new comment must be anchored to.
        word.SelectText("The Title")
        Assert.True(word.Click("Comment"))
        ' Comment adds a comment with empty text on the selection, so the expected comment text
        ' here is "".
        AssertOneComment(word, "The Title", "")
    End Sub

    ''' <summary>
    ''' Each row pairs a callback name with the exact text it must type; ChrW(160) is a non-breaking
    ''' space, so those positions must keep that character, not an ordinary space, or the row fails.
    ''' </summary>
    <Theory>
    <InlineData("TitleLength", "The title should be 12 words or less (Chapter 2, 2.01, p. 23) (Figure 2.1, p. 41).")>
    <InlineData("Software", "When using" & ChrW(160) & "software as a source identify the form in brackets (e.g.," & ChrW(160) & "[Computer software]) immediately following the title in the" & ChrW(160) & "title element.")>
    <InlineData("endine", "If the regular verb ends in -e remove the -e and add -ing to from the present participle (e.g., make-making).")>
    <InlineData("vowelconsvowelunstressed", "If the regular verb of two or more syllables ends in an unstressed consonant-vowel-consonant combination add -ing to form the present participle (e.g., visit-visiting).")>
    <InlineData("ReflexiveFirstPersonplural", "Use reflexive pronouns when you want to emphasize that the subject of the sentence does an action to him- or herself. For first person plural use we-ourselves. The noun and pronoun should be in agreement.")>
    <InlineData("ParagraphTypeCompareContrastTransitionSimilarities", "Transitional phrases or words that emphasize similarities (e.g., at the same time, in the same way, and similarly) are effective in compare-contrast paragraphs.")>
    Public Sub FeedbackCommentIsTypedIntoTheNewComment(callback As String, text As String)
        Dim word As Host = Start.Word()
        word.SelectText("The Title Of My Paper")
        Assert.True(word.Click(callback))
        AssertOneComment(word, "The Title Of My Paper", text)
    End Sub
End Class

Public Class SavedCommentTests
    <Fact>
    Public Sub SavedCommentIsInsertedFromTheMenuNextSession()
        Dim word As Host = Start.Word()
        ' LabelBox becomes the menu label and CommentBox the text that is inserted later, as the
        ' asserts below show.
        EditComments(word, Sub(dialog)
                               dialog.Controls("LabelBox").Text = "Cite"
                               dialog.Controls("CommentBox").Text = "Citation needed here."
                               Press(dialog, "Add")
                               Press(dialog, "OK")
                           End Sub)
        ' OK must invalidate the ribbon so Office asks the menu callbacks again.
        Assert.True(word.RibbonUI.Invalidated)
        ' keepFolder:=True keeps the same storage folder, so this session reads what the first one
        ' saved.
        Dim nextSession As Host = Start.Word(keepFolder:=True)
        Assert.True(nextSession.Visible(nextSession.Find("RootMenu")))
        ' The first saved entry is expected under the id CustomComment0.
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
        ' Cancel after Add drops the pending entry: no invalidation, the menu stays hidden and
        ' CustomComments.txt is never written to Folder.
        Assert.False(word.RibbonUI.Invalidated)
        Assert.False(word.Visible(word.Find("RootMenu")))
        Assert.False(File.Exists(Path.Combine(Folder, "CustomComments.txt")))
    End Sub

    <Fact>
    Public Sub UnknownControlHasNoCommentText()
        Dim addIn As ConnectAPA41 = Start.Word().AddIn
        ' A control id outside the saved set must yield an empty string.
        Assert.Equal("", addIn.RootMenuGetCommentText(New RibbonControl("Other", "7")))
    End Sub
End Class

Public Class TrialTests
    <Fact>
    Public Sub NoTrialFileLeavesItEnabled()
        ' Passing Nothing stands for a missing trial file, and the add-in must then stay enabled.
        Assert.True(ValidatedWith(Nothing))
    End Sub
End Class
