' Word add-in that connects through IDTExtensibility2, supplies its ribbon through
' IRibbonExtensibility, and attaches review comments to whatever text is currently selected. On
' connection it first sets the shared isEnabled flag, either by comparing today with a fixed
' expiry date or, when Trial is set, by reading a tick count from a hidden file under My
' Documents. It then stores the Word application object that every comment-adding callback uses.
' Besides an empty-comment button, the ribbon callbacks fall into three groups. Some forward to a
' CustomComments.Comments instance for user-defined menu content, EnableButton and NotEnableButton
' expose isEnabled, and a long set of fixed-text subs each add one canned APA-style comment at the
' selection.
Imports System
Imports System.Drawing
Imports Extensibility
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Core
Imports Office = Microsoft.Office.Core
Imports CustomComments

<GuidAttribute("D4EE85AB-E2F4-40b2-9DCF-3E42C66945F1"), ProgId("APAComments4.ConnectAPA41")> _
Public Partial Class ConnectAPA41
    Implements Extensibility.IDTExtensibility2
    Implements Office.IRibbonExtensibility
    Implements CustomComments.IComments

    ''' <summary>
    ''' Word host captured in OnConnection; every comment-adding callback reads its Selection, so
    ''' those callbacks rely on OnConnection having run first.
    ''' </summary>
    Private applicationObject As Word.Application
    ''' <summary>
    ''' Kept exactly as Office passes it in OnConnection.
    ''' </summary>
    Private addInInstance As Object

    ''' <summary>
    ''' Shared switch written by ValidatebyDate and ValidatebyFile and read by EnableButton and
    ''' NotEnableButton; it starts True, so the buttons are enabled until a check turns it off.
    ''' </summary>
    Private isEnabled As Boolean = True
    Dim ProductName As String = "GradeAssist41"
    ''' <summary>
    ''' Chooses the check in OnConnection: False compares today with expyear, expmonth and expday,
    ''' while True uses the tick count stored in the per-user hidden file.
    ''' </summary>
    Dim Trial As Boolean = False
    ''' <summary>
    ''' Expiry is held as separate year, month and day fields, which ValidatebyDate compares one
    ''' level at a time instead of building a DateTime.
    ''' </summary>
    Dim expyear As Integer = 2019
    Dim expmonth As Integer = 6
    Dim expday As Integer = 30
    Dim FILE_NAME As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) _
        & "\Veldafen, Inc\Counts.txt"
    Dim CountsValid As Boolean = False

    ''' <summary>
    ''' Single helper for the add-in's lifetime; OnRibbonLoaded, EditComments and the RootMenu
    ''' callbacks all delegate to this same instance.
    ''' </summary>
    Dim Comments As CustomComments.Comments = New CustomComments.Comments()

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub OnBeginShutdown(ByRef custom As System.Array) Implements Extensibility.IDTExtensibility2.OnBeginShutdown

    End Sub

    Public Sub OnAddInsUpdate(ByRef custom As System.Array) Implements Extensibility.IDTExtensibility2.OnAddInsUpdate
    End Sub

    Public Sub OnStartupComplete(ByRef custom As System.Array) Implements Extensibility.IDTExtensibility2.OnStartupComplete

    End Sub

    Public Sub OnDisconnection(ByVal RemoveMode As Extensibility.ext_DisconnectMode, ByRef custom As System.Array) Implements Extensibility.IDTExtensibility2.OnDisconnection

    End Sub

    ''' <summary>
    ''' Validation runs here at load time and nowhere else, so isEnabled is only recomputed when
    ''' Office reconnects the add-in.
    ''' </summary>
    Public Sub OnConnection(ByVal application As Object, ByVal connectMode As Extensibility.ext_ConnectMode, ByVal addInInst As Object, ByRef custom As System.Array) Implements Extensibility.IDTExtensibility2.OnConnection
        If Not Trial Then
            ValidatebyDate()
        Else
            Call ValidatebyFile()
        End If

        ' CType raises an exception if the host object is not a Word application, so connection
        ' succeeds only under Word.
        applicationObject = CType(application, Word.Application)
        addInInstance = addInInst
    End Sub

    ''' <summary>
    ''' Passes the ribbon handle on to the Comments helper rather than keeping it in this class.
    ''' </summary>
    Public Sub OnRibbonLoaded(ByVal ribbon As IRibbonUI)
        Comments.OnRibbonLoaded(ribbon)
    End Sub

    ''' <summary>
    ''' Adds an empty comment anchored to the current selection range, leaving the text for the user
    ''' to type.
    ''' </summary>
    Public Sub Comment(ByVal control As Office.IRibbonControl)
        Call applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "")
    End Sub

    ''' <summary>
    ''' These RootMenu callbacks and EditComments pass the IRibbonControl through unchanged, so the
    ''' Comments helper decides visibility, content string, label and text from the control that
    ''' raised the call.
    ''' </summary>
    Public Function RootMenuGetVisible(ByVal control As Office.IRibbonControl) As Boolean
        Return Comments.RootMenuGetVisible(control)
    End Function

    Public Function RootMenuGetContent(ByVal control As Office.IRibbonControl) As String
        Return Comments.RootMenuGetContent(control)
    End Function

    Public Function RootMenuGetLabel(ByVal control As Office.IRibbonControl) As String
        Return Comments.RootMenuGetLabel(control)
    End Function

    Public Function RootMenuGetCommentText(ByVal control As Office.IRibbonControl) As String
        Return Comments.RootMenuGetCommentText(control)
    End Function

    Public Sub EditComments(ByVal control As Office.IRibbonControl)
        Call Comments.EditComments(control)
    End Sub

    Public Sub InsertCustomComment(ByVal control As Office.IRibbonControl)
        ' Looks up the clicked control's text through the same RootMenuGetCommentText callback the
        ' ribbon calls, so an entry's inserted comment always matches what the helper reports for
        ' that control.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, Comments.RootMenuGetCommentText(control))
    End Sub

    ''' <summary>
    ''' Year is tested first, month only within the expiry year, and day only within the expiry
    ''' month. With expiry month M and day D, a date in month M+1 on day 1 is disabled by the second
    ''' test even though 1 is not above D, and any date in an earlier year reaches Else.
    ''' </summary>
    Sub ValidatebyDate()
        Dim loctime As DateTime = DateTime.Now
        Dim locday As Integer = loctime.Day
        Dim locmonth As Integer = loctime.Month
        Dim locyear As Integer = loctime.Year

        If locyear > expyear Then
            isEnabled = False
        ElseIf locyear = expyear And locmonth > expmonth Then
            isEnabled = False
        ElseIf locyear = expyear And locmonth = expmonth And locday > expday Then
            isEnabled = False
        Else
            isEnabled = True
        End If


    End Sub

    ''' <summary>
    ''' Trial check: the first run writes the current time plus 14 days as ticks to a hidden file,
    ''' and later runs read that value back and disable once the current tick count passes it.
    ''' </summary>
    Sub ValidatebyFile()

        Dim endt As Long
        Dim strWriter As IO.StreamWriter
        Dim strReader As IO.StreamReader
        Dim locdate As Date
        Dim appfolder As String

        ' Folder under the user's My Documents; it is created if missing so the StreamWriter below
        ' can create the file inside it.
        appfolder = System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) & "\Veldafen, Inc\"

        If Not System.IO.Directory.Exists(appfolder) Then
            System.IO.Directory.CreateDirectory(appfolder)
        End If

        ' From here on appfolder holds the full file path, the folder plus ProductName and ".txt".
        appfolder = appfolder & ProductName & ".txt"

        If System.IO.File.Exists(appfolder) Then
            strReader = New IO.StreamReader(appfolder, True)
            ' The first line must hold a whole number; CLng raises InvalidCastException on
            ' non-numeric text, and nothing here catches it, so it leaves OnConnection.
            endt = CLng(strReader.ReadLine())
            strReader.Close()

            ' A negative difference means now is past the stored end. Equal ticks still enable;
            ' for example, stored 100 against Now 101 gives -1 and disables.
            If endt - Now.Ticks < 0 Then
                isEnabled = False
            Else
                isEnabled = True
            End If

        Else
            ' Append mode on a file that does not exist yet simply creates it, so this line
            ' becomes the file's only content.
            strWriter = New IO.StreamWriter(appfolder, True)
            locdate = DateTime.Now
            ' Adding 14 days is 14 × 864,000,000,000 = 12,096,000,000,000 ticks, and that total is
            ' the value the read branch later compares with Now.Ticks.
            locdate = locdate.AddDays(14)
            strWriter.WriteLine(locdate.Ticks)
            strWriter.Close()

            ' SetAttributes replaces the whole attribute set with Hidden alone, after the writer
            ' is closed.
            IO.File.SetAttributes(appfolder, IO.FileAttributes.Hidden)
            isEnabled = True
            ' On the first run the date check also runs and overwrites the True just set, so the
            ' fixed expiry still applies then; runs that find an existing file skip the date
            ' check.
            ValidatebyDate()
        End If

    End Sub

    ''' <summary>
    ''' Returns the flag computed at connection and ignores the control argument.
    ''' </summary>
    Function EnableButton(ByRef control As Office.IRibbonControl) As Boolean

        Return isEnabled

    End Function

    ''' <summary>
    ''' Exact inverse of EnableButton: True whenever isEnabled is False.
    ''' </summary>
    Function NotEnableButton(ByRef control As Office.IRibbonControl) As Boolean

        If isEnabled Then Return False
        Return True


    End Function

    ''' <summary>
    ''' Ribbon markup comes from the project resource named Ribbon. RibbonID is ignored, so every
    ''' ribbon Office asks about gets the same markup, and it names the public callbacks in this
    ''' class.
    ''' </summary>
    Public Function GetCustomUI(ByVal RibbonID As String) As String Implements Office.IRibbonExtensibility.GetCustomUI
        GetCustomUI = My.Resources.Ribbon


    End Function

    ''' <summary>
    ''' The resource name is "APAComments4." plus imageName, so "logo.png" becomes
    ''' "APAComments4.logo.png". It must match an embedded resource exactly, because
    ''' GetManifestResourceStream returns Nothing otherwise, and constructing a Bitmap from Nothing
    ''' throws ArgumentException.
    ''' </summary>
    Public Function LoadImage(ByVal imageName As String) As Bitmap
        Dim myAssembly As Reflection.Assembly = Reflection.Assembly.GetExecutingAssembly()

        Dim iconStream As IO.Stream = myAssembly.GetManifestResourceStream("APAComments4." & imageName)

        Return New Bitmap(iconStream)
    End Function

#Region "APA 4.1"


    ''' <summary>
    ''' Each sub in this region is a fixed-text callback that ignores its control and adds one
    ''' literal sentence as a Word comment on the current selection. Changing the feedback wording
    ''' means editing the literal, while renaming a sub, for example IntorductionCompelling, also
    ''' requires the same change in the ribbon markup.
    ''' </summary>
    Public Sub Header(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The title page should include a running head, which is a shortened title at the top of the page and is flush left in the header on the title page (Chapter 8, 8.03, p. 229) (Figure 2.1, p. 41).")
    End Sub

    ''' <summary>
    ''' Title-page remarks continue here: page numbers, running-head length and capitalization, then
    ''' title wording, length and position.
    ''' </summary>
    Public Sub PageNumbers(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The title page and all subsequent pages should always contain a page number located flush right in the header (Figure 2.1, p. 41).")
    End Sub

    Public Sub RHLength(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "A running head should be no more than 50 characters (Chapter 8, 8.03, p. 229) (Figure 2.1, p. 41).")
    End Sub

    Public Sub RHCapitalization(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Running head should be written with a lowercase 'h' and the title that follows should be in all capital letters (e.g., 'Running head: RUNNING HEAD IS ALL CAPITAL LETTERS') (Figure 2.1, p. 41).")
    End Sub

    Public Sub SubsequentPages(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The running head appears on all subsequent pages absent the words 'Running head:' (e.g., 'RUNNING HEAD IS ALL CAPITAL LETTERS') (Chapter 2, 2.01, p. 23) (Figure 2.1, p. 41).")
    End Sub

    Public Sub Title(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The title summarizes the paper and its focus. (Chapter 2, 2.01, p. 23) (Figure 2.1, p. 41).")
    End Sub

    Public Sub TitleLength(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The title should be 12 words or less (Chapter 2, 2.01, p. 23) (Figure 2.1, p. 41).")
    End Sub

    Public Sub TitleAbbreviation(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "A good title will not contain abbreviations (Chapter 2, 2.01, p. 23) (Figure 2.1, p. 41).")
    End Sub

    Public Sub TitlePosition(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The title should be centered on the top half of the page (Chapter 2, 2.01, p. 23) (Figure 2.1, p. 41).")
    End Sub

    Public Sub TitleCapitalization(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The first letter of major words should be capitalized (Chapter 2, 2.01, p. 23) (Figure 2.1, p. 41).")
    End Sub

    ''' <summary>
    ''' Byline remarks: name format, omitted degrees and institutional affiliation.
    ''' </summary>
    Public Sub AuthorNames(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The authors' name should appear in a byline as such: author’s first name, middle initial(s), and last name (Chapter 2, 2.02, pp. 23-24) (see Table 2.1).")
    End Sub

    Public Sub AuthorNoTitles(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Do not include author’s titles or degrees in the byline (Chapter 2, 2.02, pp. 23-24) (see Table 2.1).")
    End Sub

    Public Sub Affiliation(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The location of each researcher during the time of the study is the researchers' institutional affiliation and should be included in the byline (Chapter 2, 2.02, pp. 23-24) (see Table 2.1).")
    End Sub

    ''' <summary>
    ''' Evaluative remarks without a style-guide reference, one critical and two approving, for the
    ''' title page.
    ''' </summary>
    Public Sub BoringTitle(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The title needs to be more compelling to encourage potential readers to move beyond the first page.")
    End Sub

    Public Sub GoodTitle(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Really great title. It describes the content of your paper in a compelling way.")
    End Sub

    Public Sub GreatTitlePage(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Great APA style on the title page!")
    End Sub

    ''' <summary>
    ''' Abstract group: heading font, indentation, length, citations and numerals.
    ''' </summary>
    Public Sub Heading(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The abstract heading should be in non-bold regular font. It is not considered in the levels of headings for the paper (Figure 2.1, p. 41).")
    End Sub

    Public Sub NoIndent(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The abstract is left justified and should not have an indentation (Chapter 2, 2.04, p. 27) (Figure 2.1, p. 41).")
    End Sub

    Public Sub AbstractLength(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Abstracts are typically between 150 and 250 words (Chapter 2, 2.04, p. 27) (Figure 2.1, p. 41).")
    End Sub

    Public Sub Citations(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "An abstract rarely contains citations (Chapter 2, 2.04, p. 26).")
    End Sub

    Public Sub Numbers(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When writing in the abstract numerals should always be expressed numerically (e.g., 15) (Chapter 4, 4.31, p. 111).")
    End Sub

    ''' <summary>
    ''' One abstract-content remark per paper type, so the reviewer picks the entry matching the
    ''' paper being graded.
    ''' </summary>
    Public Sub ContentExperimental(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The abstract should contain a statement of the particular research issue and a description of the participants/subjects. Also included in the abstract: special information regarding methodology, the basic findings from the results section, and concluding statements or inferences regarding the results (Chapter 2, 2.04, p. 26) (Figure 2.1, p. 41).")
    End Sub

    Public Sub ContentTheoretical(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The abstract for a theoretical paper should describe the theoretical elements, the related empirical results related to those elements, and any suggested modifications to the theory based on new or related literature (Chapter 2, 2.04, p. 27).")
    End Sub

    Public Sub ContentCritique(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The abstract for the critique should include a description of the article or book under examination, a summary of the strengths and weaknesses of the work, and the implications of the work relative to the literature and future directions.")
    End Sub

    Public Sub ContentProposal(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "If required for an assignment, the abstract of a proposal should include a statement of the particular research issue and a description of the participants/subjects, any special information regarding methodology, and the implications of the proposed research relative to future research.")
    End Sub

    Public Sub ContentMetaAnalysis(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The abstract for a meta-analysis should include the focus of the study, the criteria for inclusion in the analysis (e.g., participants of included studies), and a description of the results, conclusions, and implications (Chapter 2, 2.04, p. 27).")
    End Sub

    Public Sub ContentLiteratureReview(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The abstract for a literature review should include the focus of the study, the criteria for inclusion in the analysis (e.g., participants of included studies), and a description of the results, conclusions, and implications for future research and practice (Chapter 2, 2.04, p. 27).")
    End Sub

    Public Sub ContentCaseStudy(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The abstract for a case study should include a description of the case unit (e.g., person, class, or school), how the case illustrates value, and the implications for future research and theory (Chapter 2, 2.04, p. 27).")
    End Sub

    Public Sub ContentMethodological(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The abstract for a methodological study should include a description of the method, potential application for the method, and the statistical procedures that can be used with the method (Chapter 2, 2.04, p. 27).")
    End Sub

    ''' <summary>
    ''' Closing praise entry for the abstract group.
    ''' </summary>
    Public Sub NiceAbstract(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Really nicely done abstract!")
    End Sub

    ''' <summary>
    ''' Introduction group: heading rules first, then content and literature-review guidance.
    ''' </summary>
    Public Sub IntroductionTitle(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The first heading of paper (on a new page immediately following the abstract) should be the title of the paper. It should be in non-bold regular font. It is not considered in the levels of headings for the paper (Chapter 2, 2.05, p. 27) (Figure 2.1, pp. 42-43).")
    End Sub

    Public Sub IntroductionHeading(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The introduction should never have a heading that identifies it as the introduction. It is the introduction by virtue of its location (Chapter 2, 2.05, p. 27) (Figure 2.1, pp. 42-43).")
    End Sub

    Public Sub Content(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The introduction should create an understanding of the necessity of the problem. Explain if, and how, this research connects to any other previous work and clarify the purpose and hypothesis of the research. Indicate if there are any significant applications that can be used from the results of the study (Chapter 2, 2.05, p. 27) (Figure 2.1 pp. 42-43).")
    End Sub

    Public Sub LiteratureReview(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The literature review portion of the paper is a critique of published research. This section is important to establishing the relevance of the research that is either being proposed or has been conducted. The literature review should inform the reader of previous research conducted in the field relevant to the particular research topic and analyze and explain any room for improvement in the methods, results, or conclusions that have been drawn (Chapter 2, 2.05, pp. 27-28).")
    End Sub

    Public Sub TopicalOrganization(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "In this portion of the paper the relevant literature should be organized topically. Your paper should be organized in a way that leads your reader to a logical next step(s) or conclusion(s) (Chapter 2, 2.05, p. 28).")
    End Sub

    ''' <summary>
    ''' Short introduction remarks without a style-guide reference, covering positioning,
    ''' importance, audience, context, structure and length.
    ''' </summary>
    Public Sub IntroductionPosition(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The introduction should position your paper relative to others' previous work.")
    End Sub

    Public Sub IntroductionImportance(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The introduction needs to make a case for the importance of your paper.")
    End Sub

    Public Sub IntorductionCompelling(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The introduction should help readers understand why they should read your paper.")
    End Sub

    Public Sub IntroductionAUdience(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Assume an intelligent, but uninformed, audience in writing an introduction.")
    End Sub

    Public Sub IntroductionIContext2(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Establish a context here in your introduction, so that your reader may better understand your paper's body and conclusion.")
    End Sub

    Public Sub IntorductionSTructure(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The structure and content of your paper must be indicated in your introduction.")
    End Sub

    Public Sub IntroductionFramework(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The introduction should provide readers a framework for understanding the rest of the paper.")
    End Sub

    ''' <summary>
    ''' Paired length remarks; each tells the writer what to trim or add.
    ''' </summary>
    Public Sub IntrroductionTooLong(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The introduction is too long. Focus on the main points of the paper. This will help guide readers through your paper.")
    End Sub

    Public Sub IntrroductionTooShort(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The introduction is too short. Be sure to include the main points of your paper in the introduction. This will help guide readers through your paper.")
    End Sub

    ''' <summary>
    ''' Remarks on overall paper structure for multi-experiment, experimental, literature-review and
    ''' empirical papers.
    ''' </summary>
    Public Sub IntroMultipleExperiments(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "A paper that discusses multiple experiments should reflect the same organized structure as a single-study research paper and should be split into two sections labeled Test or Experiment 1 and Test or Experiment 2 (Chapter 2, 2.09, p. 36).")
    End Sub

    Public Sub IntroExperimental(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The paper order for an experimental paper is as follows: 1) title page; 2) abstract (on a separate page); 3) introduction; 4) method; 5) results; 6) discussion; 7) reference(s) (on a separate page from the body of the paper); 8) footnotes (separate page); and 9) appendices (separate page) (Chapter 2, Figure 2.1, p. 41-59).")
    End Sub

    Public Sub IntroLiteratureReview(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "A literature review is a critique of published research. This review should inform the reader of previous research conducted in the field relevant to a particular topic. It should analyze and explain any room for improvement in the methods, results, or conclusions that have been drawn (Chapter 1, 1.02, p. 10).")
    End Sub

    ''' <summary>
    ''' Last fixed-text entry; like the rest, it needs applicationObject to have been set in
    ''' OnConnection.
    ''' </summary>
    Public Sub IntroEmpiricalStudy(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Empirical studies consist only of primary research (research that is actually conducted by the researcher). The Introduction should consist of the research dilemma, preliminary background, and the intent and necessity behind the research (Chapter 1, 1.01, p. 10).")
    End Sub
#End Region
End Class
