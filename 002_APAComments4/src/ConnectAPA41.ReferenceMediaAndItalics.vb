' Supplies Word ribbon callbacks that each attach one fixed piece of reference-list guidance as a
' Word comment on whatever the user has selected. Every public method follows the same two steps:
' it reads the current selection's Comments collection and Range through the shared
' applicationObject field, then calls Comments.Add with that range as the anchor and a hard-coded
' message. No method keeps state or calls another, so the callbacks can fire in any order, and
' repeated clicks simply add more comments. The messages fall into three groups: citing media and
' software sources, which reference elements take italics, and which title words are capitalized.
' The only shared state is applicationObject, which must refer to a running Word application
' before any callback runs.
Imports Microsoft.Office.Interop
Imports System.Resources
Imports System.Windows.Forms
Imports System.Runtime.InteropServices
Imports CustomComments
Imports System.Security.Permissions
Imports System.Drawing

Imports Microsoft.Office
Imports Microsoft.Office.Core


Partial Public Class ConnectAPA41
    Implements Extensibility.IDTExtensibility2, IRibbonExtensibility, CustomComments.IComments


#Region " Ribbon "

    ''' <summary>
    ''' The single IRibbonControl parameter gives this Sub the signature Office expects of a button
    ''' onAction callback; the text added depends only on which method runs.
    ''' </summary>
    Public Sub InstitutionalArchive(ByVal control As IRibbonControl)
        ' Both the collection and the range are read from Selection at the moment of the click, so
        ' the comment lands in whichever document window is active in Word.
        Dim myComments As Word.Comments = applicationObject.Selection.Comments
        ' The range is the anchor: with twelve characters selected the comment spans those twelve
        ' characters; with only an insertion point it is attached at that single position.
        Dim myRange As Word.Range = applicationObject.Selection.Range
        ' Nothing checks for an existing comment, so clicking twice on the same selection creates
        ' two identical comments.
        myComments.Add(myRange, "When using a report from an institutional archive as a source identify the unique report identifier in parentheses (e.g., Report No. 654321) immediately following the title in the title element.")
    End Sub

    ''' <summary>
    ''' The media-source callbacks from here through AudioPodcast differ only in their message,
    ''' which tells the writer where role labels belong in the author element.
    ''' </summary>
    Public Sub MotionPicture2(ByVal control As IRibbonControl)
        Dim myComments As Word.Comments = applicationObject.Selection.Comments
        Dim myRange As Word.Range = applicationObject.Selection.Range
        ' Changing this string changes only the comment body; the anchor logic above is identical
        ' in every callback in the region.
        myComments.Add(myRange, "When using a motion picture as a source identify the roles in parentheses (e.g., Director or Producer) immediately following the each name in the author element.")
    End Sub

    Public Sub MusicRecordingrepublished(ByVal control As IRibbonControl)
        Dim myComments As Word.Comments = applicationObject.Selection.Comments
        Dim myRange As Word.Range = applicationObject.Selection.Range
        ' The guidance is passed as a literal, so editing it means editing and rebuilding this
        ' code.
        myComments.Add(myRange, "When using a republished music recording, provide the recording date in different from the copyright date immediately following the Retrieved from statement.")
    End Sub

    Public Sub TelevisionSeries2(ByVal control As IRibbonControl)
        Dim myComments As Word.Comments = applicationObject.Selection.Comments
        Dim myRange As Word.Range = applicationObject.Selection.Range
        myComments.Add(myRange, "When using an entire television series as a source identify the roles in parentheses (e.g., Creator or Producer) immediately following the each name in the author element.")
    End Sub

    ''' <summary>
    ''' This callback and RadioSeries2 carry a two-sentence message covering both the author roles
    ''' and the producer role; Word stores it as a single comment.
    ''' </summary>
    Public Sub TelevisionSeries3(ByVal control As IRibbonControl)
        Dim myComments As Word.Comments = applicationObject.Selection.Comments
        Dim myRange As Word.Range = applicationObject.Selection.Range
        myComments.Add(myRange, "When using a single episode of a  television series as a source identify the roles in parentheses (e.g., Writer or Director) immediately following the each name in the author element. In addition, identify the role of the producer (e.g., Executive Producer) before the Retrieved from element.")
    End Sub

    Public Sub RadioSeries(ByVal control As IRibbonControl)
        Dim myComments As Word.Comments = applicationObject.Selection.Comments
        Dim myRange As Word.Range = applicationObject.Selection.Range
        myComments.Add(myRange, "When using an entire radio series as a source identify the roles in parentheses (e.g., Creator or Producer) immediately following the each name in the author element.")
    End Sub

    Public Sub RadioSeries2(ByVal control As IRibbonControl)
        Dim myComments As Word.Comments = applicationObject.Selection.Comments
        Dim myRange As Word.Range = applicationObject.Selection.Range
        myComments.Add(myRange, "When using a single episode of a  radio series as a source identify the roles in parentheses (e.g., Writer or Director) immediately following the each name in the author element. In addition, identify the role of the producer (e.g., Executive Producer) before the Retrieved from element.")
    End Sub

    ''' <summary>
    ''' Podcasts reuse the same role-in-parentheses guidance as motion pictures, with only the
    ''' source type named differently.
    ''' </summary>
    Public Sub AudioPodcast(ByVal control As IRibbonControl)
        Dim myComments As Word.Comments = applicationObject.Selection.Comments
        Dim myRange As Word.Range = applicationObject.Selection.Range
        myComments.Add(myRange, "When using a podcast as a source identify the roles in parentheses (e.g., Director or Producer) immediately following the each name in the author element.")
    End Sub

    ''' <summary>
    ''' Software asks for a bracketed form label after the title rather than a parenthesized role
    ''' after each name.
    ''' </summary>
    Public Sub Software(ByVal control As IRibbonControl)
        Dim myComments As Word.Comments = applicationObject.Selection.Comments
        Dim myRange As Word.Range = applicationObject.Selection.Range
        myComments.Add(myRange, "When using software as a source identify the form in brackets (e.g., [Computer software]) immediately following the title in the title element.")
    End Sub

    Public Sub MobileApp(ByVal control As IRibbonControl)
        Dim myComments As Word.Comments = applicationObject.Selection.Comments
        Dim myRange As Word.Range = applicationObject.Selection.Range
        ' The chapter, section and page are given in one parenthesis, the citation format that
        ' most of the later messages follow.
        myComments.Add(myRange, "There should be a period after the date parentheses (Chapter 6, 6.28, p. 185).")
    End Sub

    ''' <summary>
    ''' The italics callbacks start here; each message names one reference element and cites a
    ''' section and page so the reader can look the rule up.
    ''' </summary>
    Public Sub ItalicsJournalTitle(ByVal control As IRibbonControl)
        Dim myComments As Word.Comments = applicationObject.Selection.Comments
        Dim myRange As Word.Range = applicationObject.Selection.Range
        myComments.Add(myRange, "The periodical title should be in italics (Chapter 6, 6.30, p. 186; Chapter 7 gives specific examples).")
    End Sub

    Public Sub PaperandPosterTitles(ByVal control As IRibbonControl)
        Dim myComments As Word.Comments = applicationObject.Selection.Comments
        Dim myRange As Word.Range = applicationObject.Selection.Range
        myComments.Add(myRange, "Paper and poster titles presented at meetings that are not a part of a symposium should be in italics (Chapter 7, 7.04, p. 206).")
    End Sub

    Public Sub SymposiumTitles(ByVal control As IRibbonControl)
        Dim myComments As Word.Comments = applicationObject.Selection.Comments
        Dim myRange As Word.Range = applicationObject.Selection.Range
        myComments.Add(myRange, "Symposium titles should be in italics (Chapter 7, 7.04, p. 206).")
    End Sub

    Public Sub ItalicsBookTitle(ByVal control As IRibbonControl)
        Dim myComments As Word.Comments = applicationObject.Selection.Comments
        Dim myRange As Word.Range = applicationObject.Selection.Range
        myComments.Add(myRange, "Book and report titles should be in italics (Chapter 6, 6.30, p. 186; Chapter 7 gives specific examples).")
    End Sub

    Public Sub ItalicsVolumeNumber(ByVal control As IRibbonControl)
        Dim myComments As Word.Comments = applicationObject.Selection.Comments
        Dim myRange As Word.Range = applicationObject.Selection.Range
        myComments.Add(myRange, "The volume number should be in italics (Chapter 6, 6.30, p. 186; Chapter 7 gives specific examples).")
    End Sub

    ''' <summary>
    ''' This message concerns capitalizing symposium contribution titles, using the same
    ''' subtitle-by-colon wording as RefArticleTitle and RefChapterTitle.
    ''' </summary>
    Public Sub NoItalicsSymposiumContributions(ByVal control As IRibbonControl)
        Dim myComments As Word.Comments = applicationObject.Selection.Comments
        Dim myRange As Word.Range = applicationObject.Selection.Range
        myComments.Add(myRange, "Only the first word of the symposium contribution title and subtitle is capitalized. Subtitles are indicated by the presence of a colon (Chapter 7, 7.04, p. 207).")
    End Sub

    ''' <summary>
    ''' Unlike its neighbours, this message has no chapter citation, so the resulting comment states
    ''' the rule alone.
    ''' </summary>
    Public Sub NoItalics(ByVal control As IRibbonControl)
        Dim myComments As Word.Comments = applicationObject.Selection.Comments
        Dim myRange As Word.Range = applicationObject.Selection.Range
        myComments.Add(myRange, "Article titles and chapter titles should not be in italics.")
    End Sub

    ''' <summary>
    ''' The issue-number and page-number callbacks share one citation, which pairs them with the
    ''' volume-number rule above.
    ''' </summary>
    Public Sub NoItalicsIssueNumber(ByVal control As IRibbonControl)
        Dim myComments As Word.Comments = applicationObject.Selection.Comments
        Dim myRange As Word.Range = applicationObject.Selection.Range
        myComments.Add(myRange, "The issue number should not be in italics (Chapter 6, 6.30, p. 186; Chapter 7 gives specific examples).")
    End Sub

    Public Sub NoItalicsPageNumbers(ByVal control As IRibbonControl)
        Dim myComments As Word.Comments = applicationObject.Selection.Comments
        Dim myRange As Word.Range = applicationObject.Selection.Range
        myComments.Add(myRange, "The page number(s) should not be in italics (Chapter 6, 6.30, p. 186; Chapter 7 gives specific examples).")
    End Sub

    ''' <summary>
    ''' The capitalization callbacks run from here to the end of the region; the colon mentioned in
    ''' the message is how the writer is told to recognise a subtitle.
    ''' </summary>
    Public Sub RefArticleTitle(ByVal control As IRibbonControl)
        Dim myComments As Word.Comments = applicationObject.Selection.Comments
        Dim myRange As Word.Range = applicationObject.Selection.Range
        myComments.Add(myRange, "Only the first word of the article title and subtitle is capitalized. Subtitles are indicated by the presence of a colon (Chapter 6, 6.29, p. 185).")
    End Sub

    Public Sub RefChapterTitle(ByVal control As IRibbonControl)
        Dim myComments As Word.Comments = applicationObject.Selection.Comments
        Dim myRange As Word.Range = applicationObject.Selection.Range
        myComments.Add(myRange, "Only the first word of the chapter title and subtitle is capitalized. Subtitles are indicated by the presence of a colon (Chapter 6, 6.29, p. 185).")
    End Sub

    ''' <summary>
    ''' Periodical titles take the opposite rule from article and chapter titles: each significant
    ''' word is capitalized, and the message gives a sample title to show it.
    ''' </summary>
    Public Sub RefPeriodicalTitle(ByVal control As IRibbonControl)
        Dim myComments As Word.Comments = applicationObject.Selection.Comments
        Dim myRange As Word.Range = applicationObject.Selection.Range
        myComments.Add(myRange, "The first letter of each significant word in the periodical should be capitalized (e.g., The Journal of James River Fauna) (Chapter 6, 6.29, p. 185).")
    End Sub

    Public Sub RefBooksandReports(ByVal control As IRibbonControl)
        Dim myComments As Word.Comments = applicationObject.Selection.Comments
        Dim myRange As Word.Range = applicationObject.Selection.Range
        myComments.Add(myRange, "In a non-periodical, title only the first letter of the first word is capitalized (Chapter 6, 6.29, p. 185); (Chapter 7 gives specific samples).")
    End Sub


    ''' <summary>
    ''' The last callback carries the broadest rule, one that applies to proper names anywhere in a
    ''' reference.
    ''' </summary>
    Public Sub RefProperNames(ByVal control As IRibbonControl)
        Dim myComments As Word.Comments = applicationObject.Selection.Comments
        Dim myRange As Word.Range = applicationObject.Selection.Range
        ' Adding a new rule means copying this three-line pattern into a new Sub that takes the
        ' same single IRibbonControl parameter.
        myComments.Add(myRange, "Proper names are always capitalized irrespective of their placement.")
    End Sub


#End Region



End Class
