' Word add-in ribbon callbacks that leave review feedback on reference-list formatting: each
' public Sub takes the IRibbonControl passed by the ribbon, attaches a new Word comment to the
' current selection, and types a fixed advisory sentence about a source type, italics or
' capitalization. All of them repeat the same three steps and share the class's applicationObject
' field, which must already hold the running Word Application before any button is clicked. The
' order matters: the comment is created on Selection.Range first, and TypeText then writes
' wherever Selection sits, which is where the message is meant to appear. No callback reads the
' selected text, so the message is identical whatever the user highlighted.
Option Explicit On

Imports Office = Microsoft.Office.Core
Imports Extensibility
Imports System.Runtime.InteropServices
Imports CustomComments
Partial Public Class ConnectAPA41
    Implements Extensibility.IDTExtensibility2, Office.IRibbonExtensibility, IComments

#Region " Institutional Archive "
    ''' <summary>
    ''' Attaches a comment with guidance on report identifiers. The single IRibbonControl parameter
    ''' is the shape Office expects of a ribbon button callback, so changing the signature or the
    ''' Sub name breaks the button that calls it.
    ''' </summary>
    Public Sub InstitutionalArchive(ByVal control As Office.IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range

        objComments = applicationObject.Selection.Comments
        ' The range comes from the same Selection as the Comments collection, so the comment
        ' covers exactly what the user highlighted; with only an insertion point, the comment is
        ' anchored at that point.
        objRange = applicationObject.Selection.Range
        ' Must run before TypeText. The Comment returned by Add is not kept, so the typing step
        ' depends on Selection rather than on a reference to the new comment; anything that moved
        ' the selection between these two calls would change where the text goes.
        objComments.Add(objRange)
        ' ChrW(160) is a non-breaking space: it keeps pairs such as "Report No." and "654321"
        ' together when Word wraps the comment, unlike the ordinary spaces elsewhere in the
        ' string.
        applicationObject.Selection.TypeText("When using a" & ChrW(160) & "report from an institutional archive as a source" & ChrW(160) & "identify the unique" & ChrW(160) & "report identifier in parentheses" & ChrW(160) & "(e.g.," & ChrW(160) & "Report No." & ChrW(160) & "654321)" & ChrW(160) & "immediately following the title in the title element.")
    End Sub
#End Region
#Region " Motion Picture "
    ''' <summary>
    ''' Same comment-then-type sequence, here for the roles of people named in a film reference.
    ''' </summary>
    Public Sub MotionPicture2(ByVal control As Office.IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range

        objComments = applicationObject.Selection.Comments
        objRange = applicationObject.Selection.Range
        objComments.Add(objRange)
        ' Concatenation example: "(e.g.," & ChrW(160) & "Director" yields "(e.g., Director" with
        ' the example bound to its lead-in so the two can't be split across lines.
        applicationObject.Selection.TypeText("When using a" & ChrW(160) & "motion picture" & ChrW(160) & "as a source identify the roles" & ChrW(160) & "in parentheses (e.g.," & ChrW(160) & "Director or Producer) immediately following the each name in the" & ChrW(160) & "author element.")
    End Sub
#End Region
#Region " MusicRecording republished "
    ''' <summary>
    ''' Message about the recording date of a republished music recording.
    ''' </summary>
    Public Sub MusicRecordingrepublished(ByVal control As Office.IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range

        objComments = applicationObject.Selection.Comments
        objRange = applicationObject.Selection.Range
        objComments.Add(objRange)
        ' Only one ChrW(160) appears here, between "the" and "recording date"; Word may wrap this
        ' message at any of the other spaces.
        applicationObject.Selection.TypeText("When using a republished music recording, provide the" & ChrW(160) & "recording date in different from the copyright" & ChrW(160) & "date immediately following the Retrieved from statement.")
    End Sub
#End Region
#Region " Television Series "
    ''' <summary>
    ''' Shares its sentence shape with MotionPicture2, RadioSeries and AudioPodcast; only the medium
    ''' and the example roles differ, so a wording change to the role rule has to be made in each of
    ''' those four strings separately.
    ''' </summary>
    Public Sub TelevisionSeries2(ByVal control As Office.IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range

        objComments = applicationObject.Selection.Comments
        objRange = applicationObject.Selection.Range
        objComments.Add(objRange)
        applicationObject.Selection.TypeText("When using an entire television series" & ChrW(160) & "as a source identify the roles" & ChrW(160) & "in parentheses (e.g.," & ChrW(160) & "Creator or Producer) immediately following the each name in the" & ChrW(160) & "author element.")
    End Sub
    ''' <summary>
    ''' Pairs with RadioSeries2: both add a second sentence about the producer's role, so one
    ''' comment carries two instructions.
    ''' </summary>
    Public Sub TelevisionSeries3(ByVal control As Office.IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range

        objComments = applicationObject.Selection.Comments
        objRange = applicationObject.Selection.Range
        objComments.Add(objRange)
        ' The whole two-sentence message goes out in a single TypeText call; splitting it into
        ' several calls would only work while nothing moves the selection between them.
        applicationObject.Selection.TypeText("When using a single episode" & ChrW(160) & "of a " & ChrW(160) & "television series" & ChrW(160) & "as a source identify the roles" & ChrW(160) & "in parentheses (e.g.," & ChrW(160) & "Writer or Director) immediately following the each name in the" & ChrW(160) & "author element. In addition, identify the role of the producer (e.g., Executive Producer)" & ChrW(160) & "before the Retrieved from element.")
    End Sub
#End Region
#Region " Radio Series "
    ''' <summary>
    ''' Role guidance for a whole radio series, the counterpart of TelevisionSeries2 with "Creator
    ''' or Producer" as the examples.
    ''' </summary>
    Public Sub RadioSeries(ByVal control As Office.IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range

        objComments = applicationObject.Selection.Comments
        objRange = applicationObject.Selection.Range
        objComments.Add(objRange)
        applicationObject.Selection.TypeText("When using an entire" & ChrW(160) & "radio series" & ChrW(160) & "as a source identify the roles" & ChrW(160) & "in parentheses (e.g.," & ChrW(160) & "Creator or Producer) immediately following the each name in the" & ChrW(160) & "author element.")
    End Sub
#End Region
#Region " Radio Series 2 "
    ''' <summary>
    ''' Role guidance for a single radio episode, with the same producer sentence as
    ''' TelevisionSeries3.
    ''' </summary>
    Public Sub RadioSeries2(ByVal control As Office.IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range

        objComments = applicationObject.Selection.Comments
        objRange = applicationObject.Selection.Range
        objComments.Add(objRange)
        applicationObject.Selection.TypeText("When using a single episode" & ChrW(160) & "of a" & ChrW(160) & ChrW(160) & "radio series" & ChrW(160) & "as a source identify the roles" & ChrW(160) & "in parentheses (e.g.," & ChrW(160) & "Writer or Director) immediately following the each name in the" & ChrW(160) & "author element. In addition, identify the role of the producer (e.g., Executive Producer)" & ChrW(160) & "before the Retrieved from element.")
    End Sub
#End Region
#Region " Audio Podcast "
    ''' <summary>
    ''' Role guidance for a podcast, reusing the "Director or Producer" examples also used by
    ''' MotionPicture2.
    ''' </summary>
    Public Sub AudioPodcast(ByVal control As Office.IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range

        objComments = applicationObject.Selection.Comments
        objRange = applicationObject.Selection.Range
        objComments.Add(objRange)
        applicationObject.Selection.TypeText("When using a" & ChrW(160) & "podcast as a source identify the roles" & ChrW(160) & "in parentheses (e.g.," & ChrW(160) & "Director or Producer) immediately following the each name in the" & ChrW(160) & "author element.")
    End Sub
#End Region
#Region " Software "
    ''' <summary>
    ''' Unlike the role callbacks, this message asks for the form in square brackets after the title
    ''' rather than a role after a name.
    ''' </summary>
    Public Sub Software(ByVal control As Office.IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range

        objComments = applicationObject.Selection.Comments
        objRange = applicationObject.Selection.Range
        objComments.Add(objRange)
        ' The non-breaking spaces keep "using software" and "title element" from being split when
        ' Word wraps the text.
        applicationObject.Selection.TypeText("When using" & ChrW(160) & "software as a source identify the form in brackets (e.g.," & ChrW(160) & "[Computer software]) immediately following the title in the" & ChrW(160) & "title element.")
    End Sub
#End Region
#Region " Mobile Apps "
    ''' <summary>
    ''' Typed message concerns the period after the date parentheses and cites a section rather than
    ''' naming a source type.
    ''' </summary>
    Public Sub MobileApp(ByVal control As Office.IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range

        objComments = applicationObject.Selection.Comments
        objRange = applicationObject.Selection.Range
        objComments.Add(objRange)
        ' From here on each message is a single literal with ordinary spaces only, so Word may
        ' wrap it at any space.
        applicationObject.Selection.TypeText("There should be a period after the date parentheses (Chapter 6, 6.28, p. 185).")
    End Sub
#End Region
#Region " Italics on journal titles "
    ''' <summary>
    ''' First of three italics callbacks (with ItalicsBookTitle and ItalicsVolumeNumber) that end in
    ''' the same chapter and section citation.
    ''' </summary>
    Public Sub ItalicsJournalTitle(ByVal control As Office.IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range

        objComments = applicationObject.Selection.Comments
        objRange = applicationObject.Selection.Range
        objComments.Add(objRange)
        applicationObject.Selection.TypeText("The periodical title should be in italics (Chapter 6, 6.30, p. 186; Chapter 7 gives specific examples).")
    End Sub
#End Region
#Region " Titles of papers and posters "
    ''' <summary>
    ''' Italics guidance limited to papers and posters outside a symposium; SymposiumTitles covers
    ''' the symposium case.
    ''' </summary>
    Public Sub PaperandPosterTitles(ByVal control As Office.IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range

        objComments = applicationObject.Selection.Comments
        objRange = applicationObject.Selection.Range
        objComments.Add(objRange)
        applicationObject.Selection.TypeText("Paper and poster titles presented at meetings that are not a part of a symposium should be in italics (Chapter 7, 7.04, p. 206).")
    End Sub
#End Region
#Region " Titles of Symposium "
    ''' <summary>
    ''' Shortest italics message; it cites the same section as PaperandPosterTitles.
    ''' </summary>
    Public Sub SymposiumTitles(ByVal control As Office.IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range

        objComments = applicationObject.Selection.Comments
        objRange = applicationObject.Selection.Range
        objComments.Add(objRange)
        applicationObject.Selection.TypeText("Symposium titles should be in italics (Chapter 7, 7.04, p. 206).")
    End Sub
#End Region
#Region " Italics on titles "
    ''' <summary>
    ''' Italics guidance for book and report titles, sharing its citation tail with
    ''' ItalicsJournalTitle.
    ''' </summary>
    Public Sub ItalicsBookTitle(ByVal control As Office.IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range

        objComments = applicationObject.Selection.Comments
        objRange = applicationObject.Selection.Range
        objComments.Add(objRange)
        applicationObject.Selection.TypeText("Book and report titles should be in italics (Chapter 6, 6.30, p. 186; Chapter 7 gives specific examples).")
    End Sub
#End Region
#Region " Italics on volume numbers "
    ''' <summary>
    ''' Italics guidance for volume numbers; NoItalicsIssueNumber gives the opposite rule for issue
    ''' numbers in the same citation.
    ''' </summary>
    Public Sub ItalicsVolumeNumber(ByVal control As Office.IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range

        objComments = applicationObject.Selection.Comments
        objRange = applicationObject.Selection.Range
        objComments.Add(objRange)
        applicationObject.Selection.TypeText("The volume number should be in italics (Chapter 6, 6.30, p. 186; Chapter 7 gives specific examples).")
    End Sub
#End Region
#Region " No Italics on symposium contributions "
    ''' <summary>
    ''' Despite the region label, the typed text is about capitalizing only the first word of a
    ''' symposium contribution title and subtitle, in the same form as RefArticleTitle and
    ''' RefChapterTitle.
    ''' </summary>
    Public Sub NoItalicsSymposiumContributions(ByVal control As Office.IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range

        objComments = applicationObject.Selection.Comments
        objRange = applicationObject.Selection.Range
        objComments.Add(objRange)
        applicationObject.Selection.TypeText("Only the first word of the symposium contribution title and subtitle is capitalized. Subtitles are indicated by the presence of a colon (Chapter 7, 7.04, p. 207).")
    End Sub
#End Region
#Region " No Italics on article titles chapter titles "
    ''' <summary>
    ''' One of two messages, with RefProperNames, that carries no chapter citation at the end.
    ''' </summary>
    Public Sub NoItalics(ByVal control As Office.IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range

        objComments = applicationObject.Selection.Comments
        objRange = applicationObject.Selection.Range
        objComments.Add(objRange)
        applicationObject.Selection.TypeText("Article titles and chapter titles should not be in italics.")
    End Sub
#End Region
#Region " No Italics on issue numbers "
    ''' <summary>
    ''' Counterpart of ItalicsVolumeNumber: the issue number is to stay roman while the volume is
    ''' italic.
    ''' </summary>
    Public Sub NoItalicsIssueNumber(ByVal control As Office.IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range

        objComments = applicationObject.Selection.Comments
        objRange = applicationObject.Selection.Range
        objComments.Add(objRange)
        applicationObject.Selection.TypeText("The issue number should not be in italics (Chapter 6, 6.30, p. 186; Chapter 7 gives specific examples).")
    End Sub
#End Region
#Region " No Italics on page numbers "
    ''' <summary>
    ''' Same citation as the other italics messages; "number(s)" lets one comment cover a single
    ''' page or a range.
    ''' </summary>
    Public Sub NoItalicsPageNumbers(ByVal control As Office.IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range

        objComments = applicationObject.Selection.Comments
        objRange = applicationObject.Selection.Range
        objComments.Add(objRange)
        applicationObject.Selection.TypeText("The page number(s) should not be in italics (Chapter 6, 6.30, p. 186; Chapter 7 gives specific examples).")
    End Sub
#End Region
#Region " Reference capping title "
    ''' <summary>
    ''' Capitalization rule for article titles, with the colon given as the marker of a subtitle.
    ''' </summary>
    Public Sub RefArticleTitle(ByVal control As Office.IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range

        objComments = applicationObject.Selection.Comments
        objRange = applicationObject.Selection.Range
        objComments.Add(objRange)
        applicationObject.Selection.TypeText("Only the first word of the article title and subtitle is capitalized. Subtitles are indicated by the presence of a colon (Chapter 6, 6.29, p. 185).")
    End Sub
#End Region
#Region " Reference capping chapter title "
    ''' <summary>
    ''' Identical to RefArticleTitle except for "chapter", so a change to one wording usually
    ''' belongs in both.
    ''' </summary>
    Public Sub RefChapterTitle(ByVal control As Office.IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range

        objComments = applicationObject.Selection.Comments
        objRange = applicationObject.Selection.Range
        objComments.Add(objRange)
        applicationObject.Selection.TypeText("Only the first word of the chapter title and subtitle is capitalized. Subtitles are indicated by the presence of a colon (Chapter 6, 6.29, p. 185).")
    End Sub
#End Region
#Region " Reference capping periodical title "
    ''' <summary>
    ''' The only capitalization message that embeds a worked title example inside the comment text.
    ''' </summary>
    Public Sub RefPeriodicalTitle(ByVal control As Office.IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range

        objComments = applicationObject.Selection.Comments
        objRange = applicationObject.Selection.Range
        objComments.Add(objRange)
        applicationObject.Selection.TypeText("The first letter of each significant word in the periodical should be capitalized (e.g., The Journal of James River Fauna) (Chapter 6, 6.29, p. 185).")
    End Sub
#End Region
#Region " Reference capping books and reports "
    ''' <summary>
    ''' Capitalization rule for non-periodical titles, the contrast to RefPeriodicalTitle's rule for
    ''' periodicals.
    ''' </summary>
    Public Sub RefBooksandReports(ByVal control As Office.IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range

        objComments = applicationObject.Selection.Comments
        objRange = applicationObject.Selection.Range
        objComments.Add(objRange)
        applicationObject.Selection.TypeText("In a non-periodical, title only the first letter of the first word is capitalized (Chapter 6, 6.29, p. 185); (Chapter 7 gives specific samples).")
    End Sub
#End Region
#Region " Reference capping proper names "
    ''' <summary>
    ''' Last callback in the file; its message states a general rule for proper names without a
    ''' citation.
    ''' </summary>
    Public Sub RefProperNames(ByVal control As Office.IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range

        objComments = applicationObject.Selection.Comments
        objRange = applicationObject.Selection.Range
        objComments.Add(objRange)
        applicationObject.Selection.TypeText("Proper names are always capitalized irrespective of their placement.")
    End Sub
#End Region
End Class
