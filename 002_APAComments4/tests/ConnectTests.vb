Imports System.IO
Imports Xunit

''' <summary>
''' Each test starts its own host through Start.Word(), so no test relies on state that another test
''' left behind.
''' </summary>
Public Class ConnectTests
    <Fact>
    Public Sub LoadsDisabledByItsEndDate()
        Dim word As Host = Start.Word()
        ' With no arguments to Start.Word(), Comment reports itself disabled while SwitchedOff
        ' reports itself enabled.
        Assert.False(word.Enabled(word.Find("Comment")))
        Assert.True(word.Enabled(word.Find("SwitchedOff")))
        ' Host.Click checks Enabled first and returns False without calling onAction, so the paper
        ' must still have no comments.
        Assert.False(word.Click("Comment"))
        Assert.Empty(word.App.CommentList)
    End Sub

    <Fact>
    Public Sub BlankCommentOnTheSelection()
        Dim word As Host = Start.Word()
        word.SelectText("The Title")
        ' Calling Callback directly skips the getEnabled check that Click makes, so the Comment
        ' action runs on the selected text even though the button is disabled.
        word.Callback("Comment", word.Control(word.Find("Comment")))
        AssertOneComment(word, "The Title", "")
    End Sub

    ''' <summary>
    ''' Each case pairs a control id with the exact text expected in the comment. The id is also the
    ''' callback name, and the trailing spaces in some texts are part of the expected value.
    ''' </summary>
    <Theory>
    <InlineData("TitleLength", "The title should be 12 words or less (Chapter 2, 2.01, p. 23) (Figure 2.1, p. 41).")>
    <InlineData("transitionComparsion", "Use a transitional expression that communicates comparison here (e.g., 'likewise, similarly, in the same way, in a like manner, etc.'). ")>
    <InlineData("Software", "When using software as a source identify the form in brackets (e.g., [Computer software]) immediately following the title in the title element.")>
    <InlineData("endine", "If the regular verb ends in -e remove the -e and add -ing to from the present participle (e.g., make-making).")>
    <InlineData("vowelconsvowelunstressed", "If the regular verb of two or more syllables ends in an unstressed consonant-vowel-consonant combination add -ing to form the present participle (e.g., visit-visiting). ")>
    <InlineData("ReflexiveFirstPersonplural", "Use reflexive pronouns when you want to emphasize that the subject of the sentence does an action to him- or herself. For first person plural use we-ourselves. The noun and pronoun should be in agreement.")>
    Public Sub FeedbackCommentIsAddedWithItsText(callback As String, text As String)
        Dim word As Host = Start.Word()
        word.SelectText("The Title Of My Paper")
        word.Callback(callback, word.Control(word.Find(callback)))
        AssertOneComment(word, "The Title Of My Paper", text)
    End Sub

    <Fact>
    Public Sub SavedCommentIsInsertedFromTheMenu()
        ' The saved comment is a label, a tab, then the text, the same form Comments splits on its
        ' first tab.
        Dim word As Host = Start.Word(saved:="Cite" & vbTab & "Citation needed here.")
        ' CustomComment0 appears only in the dynamic menu's content, which Find gets by calling
        ' getContent. The 0 is the index of the first saved line.
        Dim saved As XElement = word.Find("CustomComment0")
        Assert.Equal("Cite", saved.@label)
        word.SelectText("Jane Doe")
        ' The menu button's onAction is InsertCustomComment, and its tag "0" is the index the
        ' add-in uses to look up the text.
        word.Callback(saved.@onAction, word.Control(saved))
        AssertOneComment(word, "Jane Doe", "Citation needed here.")
    End Sub
End Class

Public Class TrialTests
    <Fact>
    Public Sub FirstTrialRunWritesTheEndAndLaterRunsReadIt()
        Dim addIn As ConnectAPA41 = Start.Word().AddIn
        addIn.ValidatebyFile()
        ' The first line of the trial file holds the end date as DateTime ticks, about 14 days
        ' after the first run.
        Dim stored As New DateTime(CLng(File.ReadAllLines(Path.Combine(Folder, "GradeAssist41.txt"))(0)))
        Assert.InRange(stored - DateTime.Now, TimeSpan.FromDays(13.9), TimeSpan.FromDays(14))
        ' The test expects the button disabled right after the first run and enabled once a second
        ' run has read the stored end back.
        Assert.False(addIn.EnableButton(Nothing))
        addIn.ValidatebyFile()
        Assert.True(addIn.EnableButton(Nothing))
    End Sub
End Class
