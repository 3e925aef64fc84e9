Imports Extensibility
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Core
Partial Public Class ConnectAPA41
    Implements Extensibility.IDTExtensibility2
    Implements IRibbonExtensibility
    Implements CustomComments.IComments

#Region "Comment Speed Editing"

    ' Text Block Comments
    Public Sub ExUnpublishedSources(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' These two steps must stay in this order. Comments.Add is called without its Text
        ' argument, so Word moves the selection into the new, empty comment, and the following
        ' TypeText fills that comment. If the typing ran first, the text would go into the
        ' student's document at the selection rather than into a comment.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Every handler in this region repeats the same two calls, and only the string differs.
        ' The control argument is never read, but it has to stay because ribbon onAction callbacks
        ' are invoked with this signature. The ribbon also finds callbacks by method name, so
        ' renaming a handler disconnects the button that names it.
        applicationObject.Selection.TypeText("Unpublished sources should be referenced with author surname and year, title of work in italics, and note stating unpublished paper (e.g., Smith, S. S. (2000). Child learning styles. Unpublished paper.) or other applicable statements (Chapter 7, 7.09, pp. 211-212).")
    End Sub

    ''' <summary>
    ''' Like every handler here, this one adds a new comment on each click and never looks for one
    ''' already on the range, so two clicks on the same text leave two identical comments.
    ''' </summary>
    Public Sub RefGreatReferencePage(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' applicationObject is read on every click with no Nothing check, so it must already hold
        ' the Word application before any ribbon button can fire; if it does not, this call throws
        ' and no comment is created.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' This text is feedback rather than a formatting rule, so unlike most handlers it has no
        ' manual citation to keep in step.
        applicationObject.Selection.TypeText("Great reference page!")
    End Sub


    '----ALPHABETICAL ORDER----

    Public Sub Alphabetical(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The comment is anchored to whatever range is selected at the moment of the click. The
        ' highlighted text becomes the commented span, and nothing here checks what that text is.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Nothing in this sub inspects the highlighted entries, so the same advice is inserted
        ' whether or not those references are actually out of order; judging the text is left
        ' entirely to the person clicking.
        applicationObject.Selection.TypeText("The order of the reference page should be alphabetical by last name, letter by letter.")
    End Sub

    ''' <summary>
    ''' SameAuthor, SameAuthorwithCoauthors and SameAuthorsSameYear all cite the same section and
    ''' page, and each string holds its own copy, so a change to that citation has to be made in all
    ''' three literals.
    ''' </summary>
    Public Sub SameAuthor(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' There is no error handling in any handler, so if Comments.Add raises an error the sub
        ' stops at this call, TypeText never runs, and the exception goes back to the ribbon
        ' caller.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("If there are multiple works by the same author(s), then order by year from earliest to latest (Chapter 6, 6.23, p. 182).")
    End Sub

    Public Sub SameAuthorwithCoauthors(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' If this call succeeds but the TypeText after it fails, the new comment stays in the
        ' document with no text, because nothing here removes it.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Entries with one author should come before entries with that same author and multiple other authors (Chapter 6, 6.23, p. 182).")
    End Sub

    ''' <summary>
    ''' This handler carries two rules in one message, title order and series order. Giving each
    ''' rule its own comment would take a second handler and a second button, not just an edit to
    ''' this string.
    ''' </summary>
    Public Sub SameAuthorsSameYear(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Works published in the same year by the same authors are arranged alphabetically by the first significant word in the title. If the works are a part of a series they are arranged in the order of the series (Chapter 6, 6.23, p. 182).")
    End Sub

    ''' <summary>
    ''' RefNoAuthor covers where a no-author work falls in the list, while RefRefNoAuthor in the
    ''' author section covers what takes the author position. They are separate methods so that each
    ''' can be tied to its own button.
    ''' </summary>
    Public Sub RefNoAuthor(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Works with no author should be alphabetized by the first significant word in the title (Chapter 6, 6.23, p. 183).")
    End Sub

    ''' <summary>
    ''' OrganizationAuthor is about sorting by the organization name, and RefOrganizationAuthor is
    ''' about how that name is written. Editing one string does not change the other.
    ''' </summary>
    Public Sub OrganizationAuthor(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Work with an organization listed as the author should be placed in alphabetical order by the first significant word in the organization name (Chapter 6, 6.23, p. 183).")
    End Sub

    '----BASIC REFERENCE INFORMATION----

    Public Sub RefSourceInappropriate(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' This message gives no section or page, so unlike most of its neighbours it has no
        ' citation to keep in step when the cited numbers change.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("This source is not appropriate for this paper.")
    End Sub

    Public Sub RefPunctuation(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The message points the student to a whole chapter rather than a numbered section, so
        ' there is no page number here to update.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Appropriate punctuation is missing in this reference; see examples in Chapter 7 for specific clarification on reference form.")
    End Sub

    Public Sub RefIssueNumber(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The string states the rule with its own example, an issue whose pages begin at 1. The
        ' code does not check the student's reference against it.
        applicationObject.Selection.TypeText("Issue number is only required for journals that are paginated by issue (i.e., each issue begins at 1) (Chapter 7, 7.01, p. 199).")
    End Sub

    Public Sub RefUseBrackets(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The square brackets and the five bracketed labels are ordinary characters in the
        ' literal, and TypeText inserts them exactly as written.
        applicationObject.Selection.TypeText("For special issues, special sections, abstracts, monographs, and editorials follow the title with brackets indicating the type of source (i.e., [Special Issue], [Special section], [Abstract], [Monograph], or [Editorial]) (Chapter 7, 7.01, pp. 201-202).")
    End Sub

    '----AUTHOR/EDITOR INFORMATION----

    Public Sub RefAuthorName(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The author handlers use the same section and page for their citations, so when those
        ' numbers move, each string that quotes them has to be edited on its own.
        applicationObject.Selection.TypeText("The surname of the author should appear first followed by the first and middle initial (Chapter 6, 6.27, p. 184).")
    End Sub

    Public Sub RefMultipleAuthors(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' RefMultipleAuthors and RefMorethanSevenAuthors split the same rule at seven. With seven
        ' authors the first message applies. With eight, the second describes seven names shown,
        ' the first six, then the ellipsis, then the last.
        applicationObject.Selection.TypeText("List all authors in the reference up until and including seven authors (Chapter 6, 6.27, p. 184).")
    End Sub

    Public Sub RefMorethanSevenAuthors(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The ellipsis is written as three periods with spaces between them inside the parentheses
        ' of the literal, not as a single ellipsis character, so the comment shows three separate
        ' dots.
        applicationObject.Selection.TypeText("For more than seven authors, list the first six names followed by three ellipses ( . . . ) and the last author's name (Chapter 6, 6.27, p. 184; Chapter 7, Example 2).")
    End Sub

    Public Sub RefAuthorContribution(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Like RefSourceInappropriate, this message carries no manual citation.
        applicationObject.Selection.TypeText("Do not alphabetize authors within the same references. Authors are ordered based on their contribution to the piece.")
    End Sub

    Public Sub RefAmpersandnotAnd(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Quoted words inside these messages use single quotes. A double quote inside a Visual
        ' Basic string literal would have to be written twice ("") to avoid ending the string
        ' early.
        applicationObject.Selection.TypeText("Do not use 'and' between authors. Use an ampersand before the last author named (Chapter 6, p. 182; Chapter 7 gives specific samples).")
    End Sub

    Public Sub RefSpacebetweenAuthorInitals(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The handler name is used as it stands. Because the ribbon finds the method by that exact
        ' name, its spelling has to match the button markup, not ordinary English.
        applicationObject.Selection.TypeText("There should be a space between the period after the author's first name initial and the author's middle initial.")
    End Sub

    Public Sub RefOrganizationAuthor(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When an organization is the author, be sure to include the full name of the organization followed by a period prior to the publication date (Chapter 6, 6.27, p. 184).")
    End Sub

    Public Sub RefRefNoAuthor(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The citation here matches RefNoAuthor's, so the two no-author messages cite the same
        ' page even though they give different advice.
        applicationObject.Selection.TypeText("In works with no author, the title takes the author position (Chapter 6, 6.23, p. 183).")
    End Sub


    Public Sub RefAuthorEditors(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The sample name and the citation share one set of parentheses in this literal, so any
        ' change to either has to keep the brackets in step by hand.
        applicationObject.Selection.TypeText("When referencing an edited book (not a chapter in an edited book) the editors of the book should take the place of the author name (Kennedy, A. B. (Ed.) (Chapter 6, 6.27, p. 184).")
    End Sub


    '----DATE----

    Public Sub RefDate(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Two citations sit in this string, joined by a semicolon, the section reference and a
        ' pointer to Chapter 7's examples. Both are plain text with nothing linking them.
        applicationObject.Selection.TypeText("The publication date should follow the author(s) in the reference in parentheses (e.g., Kennedy, A. (2010) (Chapter 6, 6.28, p. 185); (Chapter 7 gives specific examples).")
    End Sub

    Public Sub RefDateMagazinesNewspapers(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The example date inside the string, year then month and day, is plain text. TypeText
        ' does not format it as a date.
        applicationObject.Selection.TypeText("For magazines and newspapers, the exact date (year, month and day (if available)) should be included in the date parentheses (e.g., Kennedy, A. (2010, January 12)) (Chapter 6, 6.28, p. 185); (Chapter 7 gives specific examples).")
    End Sub

    Public Sub RefMeetingsandSymposia(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Unlike the other date messages, this one cites Chapter 7 rather than Chapter 6, so it is
        ' unaffected when the Chapter 6 date citations change.
        applicationObject.Selection.TypeText("The date for meetings and symposia should include the year and month of the meeting (Chapter 7, 7.04, p. 206).")
    End Sub

    Public Sub RefDateInpress(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("For a work that has been accepted for publication but has yet to be published use the words 'in press' in place of the date (e.g., Kennedy, A. (in press)) (Chapter 6, 6.28, p. 185).")
    End Sub

    Public Sub RefNoDate(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The "n. d." marker is typed with a space after each period, exactly as the literal holds
        ' it.
        applicationObject.Selection.TypeText("Place n. d. in the date parentheses when no date is available (Chapter 6, 6.28, p. 185).")
    End Sub

    Public Sub RefDatePeriod(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' This is the last of the date messages. All of them share the same section and page, so
        ' they are edited together when that citation changes.
        applicationObject.Selection.TypeText("There should be a period after the date parentheses (Chapter 6, 6.28, p. 185).")
    End Sub

    '----DOI SPECIFIC ISSUES----
    Public Sub DOI(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' ChrW(160) is the non-breaking space, U+00A0. It keeps "a" and "DOI" on the same line in
        ' the comment balloon. Replacing it with an ordinary space changes only where the line may
        ' wrap, not the wording.
        applicationObject.Selection.TypeText("Electronic sources should always contain 'Retrieved from' or a" & ChrW(160) & "DOI (Chapter 7, 7.11, pp. 214-215).")
    End Sub

    Public Sub DOIFormat(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The address in this string is inserted as typed characters. Nothing in this sub creates
        ' a hyperlink field.
        applicationObject.Selection.TypeText("The DOI should include the URL and the DOI (e.g., http://dx.doi.org/10.1037/h0079345).")
    End Sub

    ''' <summary>
    ''' NoDOI points the student to the periodical's homepage, while NoDOI2 points to the source
    ''' itself. Each is wired to its own button because the wording differs.
    ''' </summary>
    Public Sub NoDOI(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When there is no DOI available for an article in a periodical, provide a URL to the periodical homepage immediately following the words 'Retrieved from' in place of the DOI.")
    End Sub

    ''' <summary>
    ''' The name ends in 2 to keep it distinct from NoDOI. Callback names must be unique among the
    ''' ribbon's handlers, or one button would fire the other's text.
    ''' </summary>
    Public Sub NoDOI2(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("For this source provide a URL to the source immediately following the words 'Retrieved from' in place of the DOI.")
    End Sub

    Public Sub Inpressarticle(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' From here to the end of the region, every message shares the same tail about the
        ' complete URL and 'Retrieved from:'. A change to that wording has to be repeated in each
        ' literal.
        applicationObject.Selection.TypeText("When no DOI is available for an electronically obtained in-press journal article, the complete URL should be used in place of the DOI preceded by the words 'Retrieved from:'.")
    End Sub

    Public Sub Newsletterarticle(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When no DOI is available for a newsletter article, the complete URL should be used in place of the DOI preceded by the words 'Retrieved from:'.")
    End Sub

    Public Sub Electroniconlybook(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When no DOI is available for an electronic-only book, the complete URL should be used in place of the DOI preceded by the words 'Retrieved from:'.")
    End Sub

    Public Sub Entryinareferencework(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The entry, dissertation, book, newsletter, in-press, Wikipedia and transcript messages
        ' keep the words "in place of the DOI".
        applicationObject.Selection.TypeText("When no DOI is available for an electronically obtained entry in a reference work, the complete URL should be used in place of the DOI preceded by the words 'Retrieved from:'.")
    End Sub

    Public Sub Unpublisheddissertationormastersthesis(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When no DOI is available for an electronically obtained dissertation or thesis, the complete URL should be used in place of the DOI preceded by the words 'Retrieved from:'.")
    End Sub

    Public Sub Doctoraldissertationfromtheweb(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Two non-breaking spaces join the fragments into "for a web-based dissertation". "for"
        ' stays with "a", and "web-based" stays with "dissertation", when the comment wraps.
        applicationObject.Selection.TypeText("When no DOI is available for" & ChrW(160) & "a web-based" & ChrW(160) & "dissertation or thesis, the complete URL should be used in place of the DOI preceded by the words 'Retrieved from:'.")
    End Sub

    ''' <summary>
    ''' LectureNotes2 and PowerPointPresentation2 are used by name as they stand. Their ribbon
    ''' buttons must call exactly these names.
    ''' </summary>
    Public Sub LectureNotes2(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' "online", "lecture" and "notes" are joined by non-breaking spaces, so the whole phrase
        ' wraps as one unit. The joined text reads "For an online lecture notes".
        applicationObject.Selection.TypeText("For an online" & ChrW(160) & "lecture" & ChrW(160) & "notes, the complete URL should be used preceded by the words 'Retrieved from:'.")
    End Sub

    Public Sub PowerPointPresentation2(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' A single non-breaking space keeps "online" attached to "PowerPoint" when the comment
        ' wraps.
        applicationObject.Selection.TypeText("For an online" & ChrW(160) & "PowerPoint presentation, the complete URL should be used preceded by the words 'Retrieved from:'.")
    End Sub

    Public Sub Website(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Website, Map, Art, RecordedInterview, VideoStreamingVideo and Televisionseriesorepisode
        ' leave out the words "in place of the DOI", unlike the entry and dissertation messages
        ' above.
        applicationObject.Selection.TypeText("For a website, the complete URL should be used preceded by the words 'Retrieved from:'.")
    End Sub

    Public Sub ArchivedentryinWikipedia(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The wording matches Entryinareferencework apart from the source named. Keeping the two
        ' aligned is manual, since they are separate literals.
        applicationObject.Selection.TypeText("When no DOI is available for an archived entry in Wikipedia, the complete URL should be used in place of the DOI preceded by the words 'Retrieved from:'.")
    End Sub

    Public Sub Map(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("For an online map, the complete URL should be used preceded by the words 'Retrieved from:'.")
    End Sub

    Public Sub Art(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("For an online art object, the complete URL should be used preceded by the words 'Retrieved from:'.")
    End Sub

    Public Sub MusicRecordingsingletrackorAlbum(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Non-breaking spaces tie "online" to "musical" and the comma after "recording" to "the".
        ' A line break can then fall only inside "musical recording" or later in the sentence.
        applicationObject.Selection.TypeText("For an online" & ChrW(160) & "musical recording," & ChrW(160) & "the complete URL should be used preceded by the words 'Retrieved from:'.")
    End Sub

    Public Sub RecordedInterview(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' No non-breaking spaces are used in this string, so Word may wrap it at any ordinary
        ' space in the comment.
        applicationObject.Selection.TypeText("For an online recorded interview, the complete URL should be used preceded by the words 'Retrieved from:'.")
    End Sub

    Public Sub VideoStreamingVideo(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("For an online streaming video, the complete URL should be used preceded by the words 'Retrieved from:'.")
    End Sub

    Public Sub Televisionseriesorepisode(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("For an online television series or episode, the complete URL should be used preceded by the words 'Retrieved from:'.")
    End Sub

    Public Sub SpeechRecordingorTranscript(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' This is the last handler in the region. A new button's handler would copy the same two
        ' calls, with its own name and string, and with Comments.Add kept before TypeText.
        applicationObject.Selection.TypeText("When no DOI is available for an online transcript or recording, the complete URL should be used in place of the DOI preceded by the words 'Retrieved from:'.")
    End Sub

#End Region

End Class
