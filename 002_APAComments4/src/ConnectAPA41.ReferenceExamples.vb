Imports System
Imports Microsoft.Office.Core
Imports Extensibility
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Interop
Imports CustomComments


Partial Public Class ConnectAPA41
    Implements IDTExtensibility2
    Implements IRibbonExtensibility
    Implements CustomComments.IComments


   
#Region "APA Comments"

    ''' <summary>
    ''' Ribbon onAction callbacks are resolved by name, so this Sub name must match the callback
    ''' named for its button and the IComments member it implements. Renaming one side without the
    ''' other leaves the button without a handler. The IRibbonControl parameter is required by the
    ''' callback signature, although no handler here reads it.
    ''' </summary>
    Sub DOI(control As IRibbonControl) Implements IComments.DOI
        ' Selection belongs to the active window, so the comment lands in whichever document has
        ' focus when the button is clicked. With no document open, reading Selection raises a COM
        ' error instead of returning Nothing.
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        ' The comment is anchored to this range, so whatever text the instructor has selected is
        ' what the comment marks.
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        ' Single quotes inside the literal avoid doubling the VB double-quote delimiter. The text
        ' is inserted verbatim, so the chapter and page reference reach the student exactly as
        ' written here.
        Dim comment_ As String = "Electronic sources should always contain 'Retrieved from' or a DOI (Chapter 7, 7.11, pp. 214-215)."
        ' There is no check for an existing comment on the same range, so clicking the button
        ' twice adds two identical comments. Errors raised by Add are not caught here and go back
        ' to the ribbon caller.
        comment_s_.Add(comment_range_, comment_)
    End Sub
    ''' <summary>
    ''' This handler repeats the four steps of DOI with only the text changed. Any change to how
    ''' comments are attached has to be repeated in every handler of this region.
    ''' </summary>
    Sub DOIFormat(control As IRibbonControl) Implements IComments.DOIFormat
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        ' The example address is part of the comment text and is shown to the student as typed.
        Dim comment_ As String = "The DOI should include the URL and the DOI (e.g., http://dx.doi.org/10.1037/h0079345)."
        comment_s_.Add(comment_range_, comment_)
    End Sub
    ''' <summary>
    ''' NoDOI, NoDOI2 and NoDOI3 differ only in where the URL should point: the periodical homepage,
    ''' the source itself, or the source provider or publisher.
    ''' </summary>
    Sub NoDOI(control As IRibbonControl) Implements IComments.NoDOI
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "When there is no DOI available for an article in a periodical, provide a URL to the periodical homepage immediately following the words 'Retrieved from' in place of the DOI."
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub NoDOI2(control As IRibbonControl) Implements IComments.NoDOI2
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "For this source provide a URL to the source immediately following the words 'Retrieved from' in place of the DOI."
        comment_s_.Add(comment_range_, comment_)
    End Sub
    ''' <summary>
    ''' From here on, each handler names one kind of source in its text. Texts that mention a DOI
    ''' tell the student to put the URL in its place.
    ''' </summary>
    Sub Inpressarticle(control As IRibbonControl) Implements IComments.Inpressarticle
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "When no DOI is available for an electronically obtained in-press journal article, the complete URL should be used in place of the DOI preceded by the words 'Retrieved from:'."
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub Newsletterarticle(control As IRibbonControl) Implements IComments.Newsletterarticle
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "When no DOI is available for a newsletter article, the complete URL should be used in place of the DOI preceded by the words 'Retrieved from:'."
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub Electroniconlybook(control As IRibbonControl) Implements IComments.Electroniconlybook
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "When no DOI is available for an electronic-only book, the complete URL should be used in place of the DOI preceded by the words 'Retrieved from:'."
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub Entryinareferencework(control As IRibbonControl) Implements IComments.Entryinareferencework
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "When no DOI is available for an electronically obtained entry in a reference work, the complete URL should be used in place of the DOI preceded by the words 'Retrieved from:'."
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub Unpublisheddissertationormastersthesis(control As IRibbonControl) Implements IComments.Unpublisheddissertationormastersthesis
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "When no DOI is available for an electronically obtained dissertation or thesis, the complete URL should be used in place of the DOI preceded by the words 'Retrieved from:'."
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub Doctoraldissertationfromtheweb(control As IRibbonControl) Implements IComments.Doctoraldissertationfromtheweb
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "When no DOI is available for a web-based dissertation or thesis, the complete URL should be used in place of the DOI preceded by the words 'Retrieved from:'."
        comment_s_.Add(comment_range_, comment_)
    End Sub
    ''' <summary>
    ''' For source kinds such as lecture notes, presentations and social media posts, the text asks
    ''' only for the URL after 'Retrieved from:' and does not mention a DOI.
    ''' </summary>
    Sub LectureNotes2(control As IRibbonControl) Implements IComments.LectureNotes2
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "For an online lecture notes, the complete URL should be used preceded by the words 'Retrieved from:'."
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub PowerPointPresentation2(control As IRibbonControl) Implements IComments.PowerPointPresentation2
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "For an online PowerPoint presentation, the complete URL should be used preceded by the words 'Retrieved from:'."
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub Website(control As IRibbonControl) Implements IComments.Website
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "For a website, the complete URL should be used preceded by the words 'Retrieved from:'."
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub ArchivedentryinWikipedia(control As IRibbonControl) Implements IComments.ArchivedentryinWikipedia
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "When no DOI is available for an archived entry in Wikipedia, the complete URL should be used in place of the DOI preceded by the words 'Retrieved from:'."
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub Map(control As IRibbonControl) Implements IComments.Map
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "For an online map, the complete URL should be used preceded by the words 'Retrieved from:'."
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub Art(control As IRibbonControl) Implements IComments.Art
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "For an online art object, the complete URL should be used preceded by the words 'Retrieved from:'."
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub MusicRecordingsingletrackorAlbum(control As IRibbonControl) Implements IComments.MusicRecordingsingletrackorAlbum
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "For an online musical recording, the complete URL should be used preceded by the words 'Retrieved from:'."
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub RecordedInterview(control As IRibbonControl) Implements IComments.RecordedInterview
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "For an online recorded interview, the complete URL should be used preceded by the words 'Retrieved from:'."
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub VideoStreamingVideo(control As IRibbonControl) Implements IComments.VideoStreamingVideo
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "For an online streaming video, the complete URL should be used preceded by the words 'Retrieved from:'."
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub Televisionseriesorepisode(control As IRibbonControl) Implements IComments.Televisionseriesorepisode
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "For an online television series or episode, the complete URL should be used preceded by the words 'Retrieved from:'."
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub SpeechRecordingorTranscript(control As IRibbonControl) Implements IComments.SpeechRecordingorTranscript
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "When no DOI is available for an online transcript or recording, the complete URL should be used in place of the DOI preceded by the words 'Retrieved from:'."
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub FacebookPage2(control As IRibbonControl) Implements IComments.FacebookPage2
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "For a Facebook page, the complete URL should be used preceded by the words 'Retrieved from:'."
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub FacebookNote2(control As IRibbonControl) Implements IComments.FacebookNote2
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "For a Facebook note, the complete URL should be used preceded by the words 'Retrieved from:'."
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub FacebookStatusUpdate2(control As IRibbonControl) Implements IComments.FacebookStatusUpdate2
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "For a Facebook status update, the complete URL should be used preceded by the words 'Retrieved from:'."
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub TwitterUpdate2(control As IRibbonControl) Implements IComments.TwitterUpdate2
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "For a Twitter update, the complete URL should be used preceded by the words 'Retrieved from:'."
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub Tweet3(control As IRibbonControl) Implements IComments.Tweet3
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "For a Tweet, the complete URL should be used preceded by the words 'Retrieved from:'."
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub Blog2(control As IRibbonControl) Implements IComments.Blog2
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "For a blog, the complete URL should be used preceded by the words 'Retrieved from:'."
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub Reviewofavideogame(control As IRibbonControl) Implements IComments.Reviewofavideogame
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "When no DOI is available for an online review of a video game, the complete URL should be used in place of the DOI preceded by the words 'Retrieved from:'."
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub PeerCommentary(control As IRibbonControl) Implements IComments.PeerCommentary
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "When no DOI is available for peer commentary, the complete URL should be used in place of the DOI preceded by the words 'Retrieved from:'."
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub BlogCommentary(control As IRibbonControl) Implements IComments.BlogCommentary
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "For commentary on a blog, the complete URL should be used preceded by the words 'Retrieved from:'."
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub governmentreport2(control As IRibbonControl) Implements IComments.governmentreport2
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "When no DOI is available for an electronically obtained government report, the complete URL should be used in place of the DOI preceded by the words 'Retrieved from:'."
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub Pressrelease2(control As IRibbonControl) Implements IComments.Pressrelease2
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "When no DOI is available for an electronically obtained press release, the complete URL should be used in place of the DOI preceded by the words 'Retrieved from:'."
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub Factsheet(control As IRibbonControl) Implements IComments.Factsheet
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "When no DOI is available for an electronically obtained fact sheet, the complete URL should be used in place of the DOI preceded by the words 'Retrieved from:'."
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub Brochure2(control As IRibbonControl) Implements IComments.Brochure2
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "When no DOI is available for an electronically obtained brochure, the complete URL should be used in place of the DOI preceded by the words 'Retrieved from:'."
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub PolicyBrief(control As IRibbonControl) Implements IComments.PolicyBrief
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "When no DOI is available for an electronically obtained policy brief, the complete URL should be used in place of the DOI preceded by the words 'Retrieved from:'."
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub NoDOI3(control As IRibbonControl) Implements IComments.NoDOI3
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "For this source provide a URL to the source provider or publisher immediately following the words 'Retrieved from' in place of the DOI."
        comment_s_.Add(comment_range_, comment_)
    End Sub
    ''' <summary>
    ''' From here, texts add "Do not provide a direct URL", steering the student to a journal,
    ''' publisher or provider address instead of the item's own link.
    ''' </summary>
    Sub JournalarticlewithoutDOIwhenDOIisnotavailable(control As IRibbonControl) Implements IComments.JournalarticlewithoutDOIwhenDOIisnotavailable
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        ' The trailing space belongs to the literal and is inserted into the comment with the rest
        ' of the text. The same holds for the other texts that end in a space.
        Dim comment_ As String = "When no DOI is available for an electronically obtained journal article, the URL for the journal should be used in place of the DOI preceded by the words 'Retrieved from:'. Do not provide a direct URL to the article. "
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub Magazinearticle(control As IRibbonControl) Implements IComments.Magazinearticle
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "When no DOI is available for an electronically obtained magazine article, the URL for the magazine homepage should be used in place of the DOI preceded by the words 'Retrieved from:'. Do not provide a direct URL to the article. "
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub Newspaperarticle(control As IRibbonControl) Implements IComments.Newspaperarticle
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "When no DOI is available for an electronically obtained newspaper article, the URL for the newspaper homepage should be used in place of the DOI preceded by the words 'Retrieved from:'. Do not provide a direct URL to the article. "
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub ElectronicVersionofaPrintBook(control As IRibbonControl) Implements IComments.ElectronicVersionofaPrintBook
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        ' The example provider address is only text inside the comment. Nothing here opens or
        ' checks it.
        Dim comment_ As String = "When no DOI is available for an electronic version of a print book, the URL for the provider (e.g., http://www.amazon.com) should be used in place of the DOI preceded by the words 'Retrieved from:'. Do not provide a direct URL to the book. "
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub Entirebookfromanonlinelibrary(control As IRibbonControl) Implements IComments.Entirebookfromanonlinelibrary
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "When no DOI is available for a book obtained from an online library, the URL for the library (e.g., http://www.library.com) should be used in place of the DOI preceded by the words 'Retrieved from:'. Do not provide a direct URL to the book. "
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub Limitedcirculationbookormonographfromelectronicdatabase(control As IRibbonControl) Implements IComments.Limitedcirculationbookormonographfromelectronicdatabase
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "When no DOI is available for a book obtained from an electronic database, the URL for the database (e.g., http://www.homepageofDB.com) should be used in place of the DOI preceded by the words 'Retrieved from:'. Do not provide a direct URL to the book. "
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub Doctoraldissertationfromaninstitutionaldatabase(control As IRibbonControl) Implements IComments.Doctoraldissertationfromaninstitutionaldatabase
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "When no DOI is available for a book obtained from an institutional database, the URL for the database (e.g., http://www.stateuniversity.example/db/) should be used in place of the DOI preceded by the words 'Retrieved from:'. Do not provide a direct URL to the dissertation. "
        comment_s_.Add(comment_range_, comment_)
    End Sub
    ''' <summary>
    ''' The recording, podcast, data set, instrument and software texts ask for the publisher's
    ''' address and do not mention a DOI.
    ''' </summary>
    Sub MusicRecordingrepublished2(control As IRibbonControl) Implements IComments.MusicRecordingrepublished2
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "When using a republished musical recording as a source, the URL for the publisher should be used preceded by the words 'Retrieved from:'. Do not provide a direct URL to the recording. "
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub AudioPodcast2(control As IRibbonControl) Implements IComments.AudioPodcast2
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "When using a podcast as a source, the URL for the publisher should be used preceded by the words 'Retrieved from:'. Do not provide a direct URL to the podcast. "
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub DataSet(control As IRibbonControl) Implements IComments.DataSet
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "When using a data set as a source, the URL for where the data set is published should be used preceded by the words 'Retrieved from:'. Do not provide a direct link to the data set. "
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub MeasurementInstrument(control As IRibbonControl) Implements IComments.MeasurementInstrument
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "When using a measurement instrument as a source, the URL for publisher of the instrument should be used preceded by the words 'Retrieved from:'. Do not provide a direct link to instrument. "
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub SoftwareMobileAppFacebookApp(control As IRibbonControl) Implements IComments.SoftwareMobileAppFacebookApp
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "When using software as a source, the URL for publisher of the software preceded by the words 'Retrieved from:'. Do not provide a direct link to the software. "
        comment_s_.Add(comment_range_, comment_)
    End Sub
    ''' <summary>
    ''' The abstract handlers use the lead-in 'Abstract retrieved from:' rather than 'Retrieved
    ''' from:', so students see a different prefix for abstracts.
    ''' </summary>
    Sub Abstractasoriginalsource(control As IRibbonControl) Implements IComments.Abstractasoriginalsource
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "When no DOI is available for an abstract, the URL for the publisher homepage should be used in place of the DOI preceded by the words 'Abstract retrieved from:'. Do not provide a direct URL to the abstract. "
        comment_s_.Add(comment_range_, comment_)
    End Sub
    ''' <summary>
    ''' This text asks for the database name instead of any URL.
    ''' </summary>
    Sub Abstractassecondarysource2(control As IRibbonControl) Implements IComments.Abstractassecondarysource2
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "When no DOI is available for an abstract as a secondary source, the name of the database be used in place of the DOI preceded by the words 'Abstract retrieved from:'. Do not provide a direct URL to the abstract or a URL. "
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub Conferencepaperabstract(control As IRibbonControl) Implements IComments.Conferencepaperabstract
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "When no DOI is available for an abstract of a conference paper, a the URL for the conference abstracts should be used in place of the DOI preceded by the words 'Abstract retrieved from:'. Do not provide a direct URL to the abstract. "
        comment_s_.Add(comment_range_, comment_)
    End Sub
    ''' <summary>
    ''' This text and the next ask for a database or database-service name and explicitly no URL.
    ''' Unlike most texts here, they give no address at all.
    ''' </summary>
    Sub Doctoraldissertationormastersthesisretrievedfromadatabaseservice(control As IRibbonControl) Implements IComments.Doctoraldissertationormastersthesisretrievedfromadatabaseservice
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "When no DOI is available for an dissertation or thesis from a database service, the name of the database should be used in place of the DOI preceded by the words 'Retrieved from:'. Do not provide a URL. "
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub InformallypublishedorselfarchivedworkfromERIC(control As IRibbonControl) Implements IComments.InformallypublishedorselfarchivedworkfromERIC
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "When no DOI is available for an informally or self-archived work from a database service, the name of the database service should be used in place of the DOI preceded by the words 'Retrieved from:'. Do not provide a URL. "
        comment_s_.Add(comment_range_, comment_)
    End Sub
    ''' <summary>
    ''' Only this text asks for a retrieval date, placed between 'Retrieved' and the URL.
    ''' </summary>
    Sub EntryinWikipedia(control As IRibbonControl) Implements IComments.EntryinWikipedia
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "When an entry in Wikipedia is used as a source, provide the date (e.g., Nov 19, 2912) immediately following the word 'Retrieved' and preceding the URL."
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub nongovernmentalorganization(control As IRibbonControl) Implements IComments.nongovernmentalorganization
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        ' This text and the next ask for the organization or institution name as well as the URL
        ' after 'Retrieved from'. The example shows the name followed by "website:".
        Dim comment_ As String = "When a NGO report is used as a source provide the name of the NGO and the URL immediately following the words 'Retrieved from' (e.g., Great People NGO website: )."
        comment_s_.Add(comment_range_, comment_)
    End Sub
    Sub Reportfrominstitutionalarchive(control As IRibbonControl) Implements IComments.Reportfrominstitutionalarchive
        Dim comment_s_ As Word.Comments = applicationObject.Selection.Comments
        Dim comment_range_ As Word.Range = applicationObject.Selection.Range
        Dim comment_ As String = "When an institutional archive report is used as a source provide the name of the institution website and the URL immediately following the words 'Retrieved from' (e.g., Ohio State Center of Excellence website: )."
        comment_s_.Add(comment_range_, comment_)
    End Sub
#End Region

End Class
