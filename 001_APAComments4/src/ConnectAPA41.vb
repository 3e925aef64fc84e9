' Adds reviewer feedback to Word documents: each ribbon action anchors a new Word comment to the
' current selection and fills it with either fixed text or text supplied by a shared
' CustomComments.Comments object. Word calls OnConnection first. It stores the Word.Application
' that every insert method later dereferences, and it sets isEnabled, either directly or, when
' Trial is set, from a tick count read out of a text file under the user's Personal folder. The
' ribbon gets its markup from GetCustomUI and calls back into the public members that take an
' IRibbonControl. EnableButton and NotEnableButton report isEnabled and its opposite, LoadImage
' serves embedded images, and the RootMenu and EditComments members forward to the shared Comments
' instance. Every canned-remark sub follows the same two steps, Comments.Add and then TypeText, so
' the text lands inside the new comment.
Imports Microsoft.Office
Imports Microsoft.Office.Interop
Imports Extensibility
Imports System.Runtime.InteropServices
Imports CustomComments
Imports System.Reflection


''' <summary>The object for implementing an Add-in.</summary>
<GuidAttribute("D4EE85AB-E2F4-40b2-9DCF-3E42C66945F1")> _
<ProgId("APAComments4.ConnectAPA41")> _
Partial Public Class ConnectAPA41
    Implements Extensibility.IDTExtensibility2
    Implements Microsoft.Office.Core.IRibbonExtensibility
    Implements CustomComments.IComments
    ''' <summary>
    ''' Host Word application, assigned only in OnConnection; every insert sub dereferences it
    ''' without a check, so none of them can run before the add-in has been connected.
    ''' </summary>
    Private applicationObject As Word.Application
    Private addInInstance As Object
    ''' <summary>
    ''' Starts True and is changed only by OnConnection and ValidatebyFile; EnableButton and
    ''' NotEnableButton hand it to the ribbon as-is or inverted.
    ''' </summary>
    Private isEnabled As Boolean = True
    ''' <summary>
    ''' Base name of the file ValidatebyFile reads: a value of "X" makes that file "X.txt" inside
    ''' the folder built under the Personal folder, so changing this value points the check at a
    ''' different file.
    ''' </summary>
    Private ProductName As String = "GradeAssist41"
    ''' <summary>
    ''' With False, as initialized here, OnConnection never reads any file and the add-in is always
    ''' enabled; only True routes enablement through ValidatebyFile.
    ''' </summary>
    Private Trial As Boolean = False
    Private FILE_NAME As String = System.Environment.GetFolderPath( _
     System.Environment.SpecialFolder.Personal) & _
     "\Veldafen, Inc\Counts.txt"
    ''' <summary>
    ''' One instance shared by all the IComments members, so ribbon loading, menu content, labels,
    ''' comment text and editing all act on the same object.
    ''' </summary>
    Private Comments As New CustomComments.Comments

    '-------------------------------------------------------------------------------------------
    ' Handles what happens when the add-in is disconnected, shutdown, etc.
    Public Sub OnBeginShutdown(ByRef custom As System.Array) Implements Extensibility.IDTExtensibility2.OnBeginShutdown

    End Sub
    '-------------------------------------------------------------------------------------------
    ' Handles when add-ins are changed, downloaded or installed.
    Public Sub OnAddInsUpdate(ByRef custom As System.Array) Implements Extensibility.IDTExtensibility2.OnAddInsUpdate

    End Sub
    '-------------------------------------------------------------------------------------------
    ' Not typically used by add-ins, but can be used when an addin is loaded.
    Public Sub OnStartupComplete(ByRef custom As System.Array) Implements Extensibility.IDTExtensibility2.OnStartupComplete

    End Sub
    '-------------------------------------------------------------------------------------------
    ' Called for a number of reasons but most common is when the Add-in is unloaded. 
    ' Some of the common reasons it is called are:
    ' Disabled in the COM Add-in Manager
    ' Shutdown of the application
    Public Sub OnDisconnection(ByVal RemoveMode As Extensibility.ext_DisconnectMode, ByRef custom As System.Array) Implements Extensibility.IDTExtensibility2.OnDisconnection

    End Sub
    '-------------------------------------------------------------------------------------------
    ' Called when add-in is inititally connected or load 
    ' (automatically or double-clicked on the COM Add-in manager.
    Public Sub OnConnection(ByVal application As Object, ByVal connectMode As Extensibility.ext_ConnectMode, ByVal addInInst As Object, ByRef custom As System.Array) Implements Extensibility.IDTExtensibility2.OnConnection
        ' Enablement is settled before the application object is stored; ValidatebyFile doesn't
        ' use applicationObject, so this order doesn't matter to it.
        If Not Trial Then
            isEnabled = True
        Else
            ' Reached only when Trial is True; isEnabled is then whatever the file check decides,
            ' including True when the file is absent.
            ValidatebyFile()
        End If

        ' The cast needs the host to be Word; any other host object makes CType throw
        ' InvalidCastException, and the connection fails before applicationObject is set.
        applicationObject = CType(application, Word.Application)
        addInInstance = addInInst
    End Sub


    'These Sub routines call the subs in the Comment classes.
    '-------------------------------------------------------------------------------------------
    Public Sub OnRibbonLoaded(ByVal ribbon As Microsoft.Office.Core.IRibbonUI) Implements CustomComments.IComments.OnRibbonLoaded
        ' Office hands over the ribbon UI object through this callback, and the Comments instance
        ' receives it unchanged; this class keeps no reference of its own.
        Comments.OnRibbonLoaded(ribbon)
    End Sub
    '-------------------------------------------------------------------------------------------
    'This sub handles the default comment
    Public Sub Comment(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Word moves the selection into a newly added comment, so the following TypeText writes
        ' into the comment and not the document; with an empty string the user is left with a
        ' blank comment to type in. Add must come first, or the text would go into the document
        ' body.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("")
    End Sub
    '-------------------------------------------------------------------------------------------
    Public Function RootMenuGetVisible(ByVal control As Microsoft.Office.Core.IRibbonControl) As Boolean Implements CustomComments.IComments.RootMenuGetVisible
        ' This callback and the three that follow return whatever the Comments instance computes
        ' for the given control; nothing is cached or changed here, so their results depend only
        ' on that object.
        Return Comments.RootMenuGetVisible(control)
    End Function
    '-------------------------------------------------------------------------------------------
    Public Function RootMenuGetContent(ByVal control As Microsoft.Office.Core.IRibbonControl) As String Implements CustomComments.IComments.RootMenuGetContent
        ' The returned string goes back to the ribbon as-is; this class neither builds nor checks
        ' the content.
        Return Comments.RootMenuGetContent(control)
    End Function
    '-------------------------------------------------------------------------------------------
    Public Function RootMenuGetLabel(ByVal control As Microsoft.Office.Core.IRibbonControl) As String Implements CustomComments.IComments.RootMenuGetLabel
        ' The label is forwarded unchanged, so label text and menu content stay consistent as long
        ' as the Comments instance keeps them so.
        Return Comments.RootMenuGetLabel(control)
    End Function
    '-------------------------------------------------------------------------------------------
    Public Function RootMenuGetCommentText(ByVal control As Microsoft.Office.Core.IRibbonControl) As String Implements CustomComments.IComments.RootMenuGetCommentText
        ' InsertCustomComment calls this same method, so the text the ribbon gets for a control is
        ' exactly the text that control inserts.
        Return Comments.RootMenuGetCommentText(control)
    End Function
    '-------------------------------------------------------------------------------------------
    Public Sub EditComments(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.EditComments
        ' All editing of the custom comment set happens inside the Comments instance; this class
        ' only passes along the clicked control.
        Comments.EditComments(control)
    End Sub
    '-------------------------------------------------------------------------------------------
    Public Sub InsertCustomComment(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.InsertCustomComment
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The text is looked up with the clicked control as the key, so the comment that is
        ' inserted matches the menu entry the user picked; whatever string comes back, empty
        ' included, is typed into the new comment.
        applicationObject.Selection.TypeText(Comments.RootMenuGetCommentText(control))
    End Sub
    '-------------------------------------------------------------------------------------------
    Public Sub ValidatebyFile()
        ' Local path, built separately from the FILE_NAME field; only this variable decides which
        ' file is checked.
        Dim FileName As String
        Dim LastCheck As Long

        ' SpecialFolder.Personal resolves to the user's Documents folder, so each Windows user has
        ' a separate file and a separate enablement state.
        FileName = System.Environment.GetFolderPath( _
        System.Environment.SpecialFolder.Personal) & _
        "\Veldafen, Inc\"

        ' For a ProductName of "X" the final path is the Documents folder, then the subfolder
        ' above, then "X.txt".
        FileName = FileName & ProductName & ".txt"

        If System.IO.File.Exists(FileName) Then
            ' The True argument lets the reader detect the text encoding from a byte order mark,
            ' so a UTF-8 or UTF-16 file with a BOM reads the same as plain text.
            Dim fred As New System.IO.StreamReader(FileName, True)
            ' The first line must be a whole number of ticks, where one tick is 100 nanoseconds;
            ' any later lines are never read, and text that isn't numeric makes CLng throw
            ' InvalidCastException out through OnConnection.
            LastCheck = CLng(fred.ReadLine())
            fred.Close()


            ' Expiry test: the add-in is disabled only when the stored ticks lie before the
            ' current time. A stored 100 with Now.Ticks at 150 gives -50, so it is disabled; a
            ' stored 200 gives 50, and an exactly equal value gives 0, and both leave it enabled.
            If LastCheck - Now.Ticks < 0 Then
                isEnabled = False



            Else
                isEnabled = True

            End If

        Else
            ' With no file there is no recorded limit, so the add-in stays enabled, the same as
            ' when Trial is False.
            isEnabled = True
        End If

    End Sub
    '-------------------------------------------------------------------------------------------
    ' This function enables/disables the add- in.
    Function EnableButton(ByRef control As Microsoft.Office.Core.IRibbonControl) As Boolean

        ' The control argument is ignored, so every control that uses this callback shares one
        ' enabled state, taken from isEnabled at the moment the ribbon asks.
        Return isEnabled

    End Function
    '-------------------------------------------------------------------------------------------
    ' This function enables/disables the add-in.
    Function NotEnableButton(ByRef control As Microsoft.Office.Core.IRibbonControl) As Boolean

        ' Inverse of EnableButton, for controls that should be usable only while the add-in is
        ' disabled: isEnabled True gives False here, and False gives True.
        If isEnabled Then
            Return False
        Else
            Return True
        End If

    End Function
    '-------------------------------------------------------------------------------------------
    ' This returns the ribbon XML resource
    ' to build the ribbon menu at runtime.
    Function GetCustomUI(ByVal RibbonID As String) As String Implements Microsoft.Office.Core.IRibbonExtensibility.GetCustomUI
        ' RibbonID is ignored, so whichever ribbon Word asks about gets the same markup from the
        ' resource string; each callback name in that markup must match a public member of this
        ' class, because Office binds ribbon callbacks by name.
        Return My.Resources.Ribbon
    End Function
    '-------------------------------------------------------------------------------------------
    ' This function load images for the ribbon
    Public Function LoadImage(ByVal imageName As String) As System.Drawing.Bitmap
        ' Resources are looked up in the assembly that contains this class.
        Dim myAssembly As Assembly = System.Reflection.Assembly.GetExecutingAssembly()
        ' Manifest resource names have the root namespace in front, so an imageName of "x.png" is
        ' looked up as "APAComments4.x.png"; a name with no match returns Nothing.
        Dim iconStream As System.IO.Stream = myAssembly.GetManifestResourceStream("APAComments4." & imageName)
        ' A Nothing stream from a missing resource makes the Bitmap constructor throw, so each
        ' image name in the ribbon markup must match an embedded resource exactly, case included.
        Dim image As New System.Drawing.Bitmap(iconStream)
        Return image
    End Function

    '-------------------------------------------------------------------------------------------
    ' This gives the users comments of the format or style of the header in their paper.
    Sub Header(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' This sub starts a long run of fixed-remark handlers that all use the same
        ' Add-then-TypeText steps and differ only in their string; to change a remark, edit its
        ' literal, and keep the sub name, which the ribbon markup refers to.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The title page should include a running head, which is a shortened title at the top of the page and is flush left in the header on the title page (Chapter 8, 8.03, p. 229) (Figure 2.1, p. 41).")
    End Sub

    '-------------------------------------------------------------------------------------------
    Sub PageNumbers(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The whole remark, citation in parentheses included, is typed as a single string, so Word
        ' shows it as one paragraph in the comment.
        applicationObject.Selection.TypeText("The title page and all subsequent pages should always contain a page number located flush right in the header (Figure 2.1, p. 41).")
    End Sub

    '-------------------------------------------------------------------------------------------
    Sub RHLength(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The number in this literal is only text for the reader; nothing in the code measures the
        ' selection it is attached to.
        applicationObject.Selection.TypeText("A running head should be no more than 50 characters (Chapter 8, 8.03, p. 229) (Figure 2.1, p. 41).")
    End Sub

    '-------------------------------------------------------------------------------------------
    Sub RHCapitalization(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Single quotes are ordinary characters inside a VB string; only a double quote would have
        ' to be doubled to appear in one of these literals.
        applicationObject.Selection.TypeText("Running head should be written with a lowercase 'h' and the title that follows should be in all capital letters (e.g., 'Running head: RUNNING HEAD IS ALL CAPITAL LETTERS') (Figure 2.1, p. 41).")
    End Sub

    '-------------------------------------------------------------------------------------------
    Sub SubsequentPages(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The quoted example is typed literally, so its capitalization appears in the comment
        ' exactly as written here.
        applicationObject.Selection.TypeText("The running head appears on all subsequent pages absent the words 'Running head:' (e.g., 'RUNNING HEAD IS ALL CAPITAL LETTERS') (Chapter 2, 2.01, p. 23) (Figure 2.1, p. 41).")
    End Sub
    '-------------------------------------------------------------------------------------------
    Sub Title(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Each of these handlers anchors the comment to whatever is selected; with only a cursor
        ' and no selection, the comment is attached at the insertion point.
        applicationObject.Selection.TypeText("The title summarizes the paper and its focus. (Chapter 2, 2.01, p. 23) (Figure 2.1, p. 41).")
    End Sub
    '-------------------------------------------------------------------------------------------
    Sub TitleLength(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Like the other remarks, this one is inserted on request whether or not the selected
        ' title breaks the rule it states; the code makes no judgment of its own.
        applicationObject.Selection.TypeText("The title should be 12 words or less (Chapter 2, 2.01, p. 23) (Figure 2.1, p. 41).")
    End Sub
    '-------------------------------------------------------------------------------------------
    Sub TitleAbbreviation(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Calling this again on the same selection adds a second, identical comment, because
        ' nothing checks for existing comments.
        applicationObject.Selection.TypeText("A good title will not contain abbreviations (Chapter 2, 2.01, p. 23) (Figure 2.1, p. 41).")
    End Sub
    '-------------------------------------------------------------------------------------------
    Sub TitlePosition(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Same two-step insertion; swapping the lines would type the remark into the document at
        ' the selection and leave an empty comment behind.
        applicationObject.Selection.TypeText("The title should be centered on the top half of the page (Chapter 2, 2.01, p. 23) (Figure 2.1, p. 41).")
    End Sub
    '-------------------------------------------------------------------------------------------
    Sub TitleCapitalization(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The cited section in parentheses is part of the string literal, so changing the
        ' reference means editing this text directly.
        applicationObject.Selection.TypeText("The first letter of major words should be capitalized (Chapter 2, 2.01, p. 23) (Figure 2.1, p. 41).")
    End Sub
    '-------------------------------------------------------------------------------------------
    Sub AuthorNames(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' This literal mixes a typographic apostrophe with straight ones; they are typed exactly
        ' as written, so keep the source file's encoding able to hold the curly character.
        applicationObject.Selection.TypeText("The authors' name should appear in a byline as such: author’s first name, middle initial(s), and last name (Chapter 2, 2.02, pp. 23-24) (see Table 2.1).")
    End Sub
    '-------------------------------------------------------------------------------------------
    Sub AuthorNoTitles(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Same curly apostrophe as the byline remark above; saving the source in an encoding
        ' without it would change the text that gets inserted.
        applicationObject.Selection.TypeText("Do not include author’s titles or degrees in the byline (Chapter 2, 2.02, pp. 23-24) (see Table 2.1).")
    End Sub
    '-------------------------------------------------------------------------------------------
    Sub Affiliation(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Long remarks go into one TypeText call, so there is no partial insertion between the
        ' comment and its text.
        applicationObject.Selection.TypeText("The location of each researcher during the time of the study is the researchers' institutional affiliation and should be included in the byline (Chapter 2, 2.02, pp. 23-24) (see Table 2.1).")
    End Sub
    '-------------------------------------------------------------------------------------------
    Sub BoringTitle(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The praise and critique remarks from here on carry no citation; they are inserted the
        ' same way as the cited ones.
        applicationObject.Selection.TypeText("The title needs to be more compelling to encourage potential readers to move beyond the first page.")
    End Sub
    '-------------------------------------------------------------------------------------------
    Sub GoodTitle(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' A positive remark uses exactly the same mechanism as a critical one; the code makes no
        ' distinction between them.
        applicationObject.Selection.TypeText("Really great title. It describes the content of your paper in a compelling way.")
    End Sub
    '-------------------------------------------------------------------------------------------
    Sub GreatTitlePage(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' This closes the title-page remarks; the abstract handlers that follow use the identical
        ' pattern.
        applicationObject.Selection.TypeText("Great APA style on the title page!")
    End Sub
    '-------------------------------------------------------------------------------------------
    Sub Heading(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The abstract remarks start here and are written for feedback on the abstract section,
        ' though the code doesn't check where in the document the selection is.
        applicationObject.Selection.TypeText("The abstract heading should be in non-bold regular font. It is not considered in the levels of headings for the paper (Figure 2.1, p. 41).")
    End Sub
    '-------------------------------------------------------------------------------------------
    Sub NoIndent(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The remark is added to whatever range is selected, which doesn't have to be the abstract
        ' itself.
        applicationObject.Selection.TypeText("The abstract is left justified and should not have an indentation (Chapter 2, 2.04, p. 27) (Figure 2.1, p. 41).")
    End Sub
    '-------------------------------------------------------------------------------------------
    Sub AbstractLength(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The word range in this remark is only text; nothing counts the words of the selection.
        applicationObject.Selection.TypeText("Abstracts are typically between 150 and 250 words (Chapter 2, 2.04, p. 27) (Figure 2.1, p. 41).")
    End Sub
    '-------------------------------------------------------------------------------------------
    Sub Citations(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' A short remark like this still opens a full comment, because Comments.Add runs before
        ' the text is typed.
        applicationObject.Selection.TypeText("An abstract rarely contains citations (Chapter 2, 2.04, p. 26).")
    End Sub
    '-------------------------------------------------------------------------------------------
    Sub Numbers(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The example numeral is part of the typed text and is not formatted or computed.
        applicationObject.Selection.TypeText("When writing in the abstract numerals should always be expressed numerically (e.g., 15) (Chapter 4, 4.31, p. 111).")
    End Sub
    '-------------------------------------------------------------------------------------------
    Sub ContentExperimental(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Each Content-prefixed handler inserts guidance for one paper type; the user picks the
        ' matching ribbon entry, and nothing detects the paper type automatically.
        applicationObject.Selection.TypeText("The abstract should contain a statement of the particular research issue and a description of the participants/subjects. Also included in the abstract: special information regarding methodology, the basic findings from the results section, and concluding statements or inferences regarding the results (Chapter 2, 2.04, p. 26) (Figure 2.1, p. 41).")
    End Sub
    '-------------------------------------------------------------------------------------------
    Sub ContentTheoretical(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Same shape as the experimental variant, with different text; adding another paper type
        ' means a new sub of this form plus a matching entry in the ribbon markup.
        applicationObject.Selection.TypeText("The abstract for a theoretical paper should describe the theoretical elements, the related empirical results related to those elements, and any suggested modifications to the theory based on new or related literature (Chapter 2, 2.04, p. 27).")
    End Sub
    '-------------------------------------------------------------------------------------------
    Sub ContentCritique(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' This variant has no citation in its literal, unlike most neighboring remarks.
        applicationObject.Selection.TypeText("The abstract for the critique should include a description of the article or book under examination, a summary of the strengths and weaknesses of the work, and the implications of the work relative to the literature and future directions.")
    End Sub
    '-------------------------------------------------------------------------------------------
    Sub ContentProposal(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The conditional wording is part of the remark; the code inserts it unconditionally when
        ' the control is used.
        applicationObject.Selection.TypeText("If required for an assignment, the abstract of a proposal should include a statement of the particular research issue and a description of the participants/subjects, any special information regarding methodology, and the implications of the proposed research relative to future research.")
    End Sub
    '-------------------------------------------------------------------------------------------
    Sub ContentMetaAnalysis(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Every character of the literal, parentheses and e.g. included, ends up in the comment
        ' unchanged.
        applicationObject.Selection.TypeText("The abstract for a meta-analysis should include the focus of the study, the criteria for inclusion in the analysis (e.g., participants of included studies), and a description of the results, conclusions, and implications (Chapter 2, 2.04, p. 27).")
    End Sub
    '-------------------------------------------------------------------------------------------
    Sub ContentLiteratureReview(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The text shares most of its wording with the meta-analysis remark, but the two are
        ' separate literals and must be edited separately.
        applicationObject.Selection.TypeText("The abstract for a literature review should include the focus of the study, the criteria for inclusion in the analysis (e.g., participants of included studies), and a description of the results, conclusions, and implications for future research and practice (Chapter 2, 2.04, p. 27).")
    End Sub
    '-------------------------------------------------------------------------------------------
    Sub ContentCaseStudy(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Another per-type variant; its sub name is the only link to the ribbon control that
        ' triggers it.
        applicationObject.Selection.TypeText("The abstract for a case study should include a description of the case unit (e.g., person, class, or school), how the case illustrates value, and the implications for future research and theory (Chapter 2, 2.04, p. 27).")
    End Sub
    '-------------------------------------------------------------------------------------------
    Sub ContentMethodological(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Last of the paper-type variants; the same ordering rule applies, so Add comes first and
        ' TypeText second.
        applicationObject.Selection.TypeText("The abstract for a methodological study should include a description of the method, potential application for the method, and the statistical procedures that can be used with the method (Chapter 2, 2.04, p. 27).")
    End Sub
    '-------------------------------------------------------------------------------------------
    Sub NiceAbstract(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' A short praise remark that closes the abstract group.
        applicationObject.Selection.TypeText("Really nicely done abstract!")
    End Sub
    '-------------------------------------------------------------------------------------------
    Sub IntroductionTitle(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The introduction remarks start here and follow the same pattern as the title-page and
        ' abstract ones.
        applicationObject.Selection.TypeText("The first heading of paper (on a new page immediately following the abstract) should either be the title of the paper or omitted. It should be in non-bold regular font. It is not considered in the levels of headings for the paper (Chapter 2, 2.05, p. 27) (Figure 2.1, pp. 42-43).")
    End Sub
    '-------------------------------------------------------------------------------------------
    Sub IntroductionHeading(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' A remark about heading use, inserted as plain comment text; no heading in the document
        ' is changed.
        applicationObject.Selection.TypeText("The introduction should never have a heading that identifies it as the introduction. It is the introduction by virtue of its location (Chapter 2, 2.05, p. 27) (Figure 2.1, pp. 42-43).")
    End Sub
    '-------------------------------------------------------------------------------------------
    Sub Content(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Several sentences are typed in one call and stay together as one paragraph inside the
        ' comment.
        applicationObject.Selection.TypeText("The introduction should create an understanding of the necessity of the problem. Explain if, and how, this research connects to any other previous work and clarify the purpose and hypothesis of the research. Indicate if there are any significant applications that can be used from the results of the study (Chapter 2, 2.05, p. 27) (Figure 2.1 pp. 42-43).")
    End Sub
    '-------------------------------------------------------------------------------------------
    Sub LiteratureReview(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The longest literal in the class; TypeText has no length handling of its own here, and
        ' the whole string is sent in one call.
        applicationObject.Selection.TypeText("The literature review portion of the paper is a critique of published research. This section is important to establishing the relevance of the research that is either being proposed or has been conducted. The literature review should inform the reader of previous research conducted in the field relevant to the particular research topic and analyze and explain any room for improvement in the methods, results, or conclusions that have been drawn (Chapter 2, 2.05, pp. 27-28).")
    End Sub
    '-------------------------------------------------------------------------------------------
    Sub TopicalOrganization(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Inserted on whatever range is selected, like all the other handlers.
        applicationObject.Selection.TypeText("In this portion of the paper the relevant literature should be organized topically. Your paper should be organized in a way that leads your reader to a logical next step(s) or conclusion(s) (Chapter 2, 2.05, p. 28).")
    End Sub
    '-------------------------------------------------------------------------------------------
    Sub IntroductionPosition(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The uncited introduction remarks from here to the end are short feedback phrases typed
        ' as-is.
        applicationObject.Selection.TypeText("The introduction should position your paper relative to others' previous work.")
    End Sub
    '-------------------------------------------------------------------------------------------
    Sub IntroductionImportance(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Same two-step insertion, so the comment's author details are whatever Word assigns to
        ' new comments.
        applicationObject.Selection.TypeText("The introduction needs to make a case for the importance of your paper.")
    End Sub
    '-------------------------------------------------------------------------------------------
    Sub IntorductionCompelling(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The ribbon refers to this sub by exactly this spelling, so any rename has to be matched
        ' in the ribbon markup, or the button's callback will no longer resolve.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The introduction should help readers understand why they should read your paper.")
    End Sub
    '-------------------------------------------------------------------------------------------
    Sub IntroductionAUdience(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The capitalization in this name is significant to the ribbon's lookup in the same way,
        ' so it has to stay as it is unless the ribbon markup changes with it.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Assume an intelligent, but uninformed, audience in writing an introduction.")
    End Sub
    '-------------------------------------------------------------------------------------------
    Sub IntroductionIContext2(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The suffix in this name is part of the identifier the ribbon binds to; like the two subs
        ' above, it has to keep exactly this name.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Establish a context here in your introduction, so that your reader may better understand your paper's body and conclusion.")
    End Sub
    '-------------------------------------------------------------------------------------------

End Class
