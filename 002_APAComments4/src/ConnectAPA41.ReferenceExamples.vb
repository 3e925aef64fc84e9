' Each ribbon handler here attaches one fixed note of citation advice as a comment on the current
' selection in the host application. The class is split across partial files and meets the
' IComments contract by binding each Sub to one interface member with an Implements clause, so
' each Sub can be called through that interface as well as by its own name. Every handler takes
' the same path: it reads applicationObject.Selection, takes its Range, and passes that range and
' a string literal to Comments.Add. The only shared state is applicationObject, which these
' handlers read but never assign, and no handler depends on another having run first.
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
    ''' No handler in this region reads the control argument, so each method adds the same comment
    ''' whichever ribbon control invokes it. The parameter is there only because the Sub must match
    ''' the signature of the IComments member it implements.
    ''' </summary>
    Sub DOI(control As IRibbonControl) Implements IComments.DOI
        ' Selection belongs to the active window, so the comment lands in whichever document has
        ' focus when the button is clicked. With no document open, reading Selection raises a COM
        ' error instead of returning Nothing.
        ' The comment is anchored to the selection's range, so whatever text the instructor has
        ' selected is what the comment marks.
        ' Single quotes inside the literal avoid doubling the VB double-quote delimiter. The text
        ' is inserted verbatim, so the chapter and page reference reach the student exactly as
        ' written here.
        ' There is no check for an existing comment on the same range, so clicking the button
        ' twice adds two identical comments. Errors raised by Add are not caught here and go back
        ' to the ribbon caller.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Electronic sources should always contain 'Retrieved from' or a DOI (Chapter 7, 7.11, pp. 214-215).")
    End Sub
    ''' <summary>
    ''' This handler repeats the call in DOI with only the text changed. Any change to how
    ''' comments are attached has to be repeated in every handler of this region.
    ''' </summary>
    Sub DOIFormat(control As IRibbonControl) Implements IComments.DOIFormat
        ' The DOI address inside this text shows the student the full URL form the note asks for.
        ' It is plain comment text: the handler does not open, resolve or check it.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The DOI should include the URL and the DOI (e.g., http://dx.doi.org/10.1037/h0079345).")
    End Sub
    ''' <summary>
    ''' NoDOI, NoDOI2 and NoDOI3 share one sentence and differ only in the URL they ask for: the
    ''' periodical homepage, the source itself, or the source provider or publisher. None of the
    ''' three names a source type, so choosing the wrong one changes the advice without anything in
    ''' the text showing it.
    ''' </summary>
    Sub NoDOI(control As IRibbonControl) Implements IComments.NoDOI
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When there is no DOI available for an article in a periodical, provide a URL to the periodical homepage immediately following the words 'Retrieved from' in place of the DOI.")
    End Sub
    Sub NoDOI2(control As IRibbonControl) Implements IComments.NoDOI2
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For this source provide a URL to the source immediately following the words 'Retrieved from' in place of the DOI.")
    End Sub
    ''' <summary>
    ''' From here through PolicyBrief, each note names one source type and asks for the complete URL
    ''' after "Retrieved from:". The colon sets these apart from the DOI and NoDOI texts, which
    ''' quote the phrase without one. Notes that add "in place of the DOI" are for types that may
    ''' carry a DOI. Lecture notes, presentations, websites, media and social posts leave that
    ''' phrase out.
    ''' </summary>
    Sub Inpressarticle(control As IRibbonControl) Implements IComments.Inpressarticle
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When no DOI is available for an electronically obtained in-press journal article, the complete URL should be used in place of the DOI preceded by the words 'Retrieved from:'.")
    End Sub
    Sub Newsletterarticle(control As IRibbonControl) Implements IComments.Newsletterarticle
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When no DOI is available for a newsletter article, the complete URL should be used in place of the DOI preceded by the words 'Retrieved from:'.")
    End Sub
    Sub Electroniconlybook(control As IRibbonControl) Implements IComments.Electroniconlybook
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When no DOI is available for an electronic-only book, the complete URL should be used in place of the DOI preceded by the words 'Retrieved from:'.")
    End Sub
    Sub Entryinareferencework(control As IRibbonControl) Implements IComments.Entryinareferencework
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When no DOI is available for an electronically obtained entry in a reference work, the complete URL should be used in place of the DOI preceded by the words 'Retrieved from:'.")
    End Sub
    ''' <summary>
    ''' This handler and Doctoraldissertationfromtheweb give the same advice in different words,
    ''' "electronically obtained" against "web-based". A third dissertation handler further down
    ''' asks for a database name instead of a URL, so the three must stay matched to the right
    ''' buttons.
    ''' </summary>
    Sub Unpublisheddissertationormastersthesis(control As IRibbonControl) Implements IComments.Unpublisheddissertationormastersthesis
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When no DOI is available for an electronically obtained dissertation or thesis, the complete URL should be used in place of the DOI preceded by the words 'Retrieved from:'.")
    End Sub
    Sub Doctoraldissertationfromtheweb(control As IRibbonControl) Implements IComments.Doctoraldissertationfromtheweb
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When no DOI is available for a web-based dissertation or thesis, the complete URL should be used in place of the DOI preceded by the words 'Retrieved from:'.")
    End Sub
    ''' <summary>
    ''' Suffixes such as the 2 in LectureNotes2 or PowerPointPresentation2 belong to the IComments
    ''' member names. The Implements clause must name the member exactly, so renaming a member means
    ''' editing its clause as well.
    ''' </summary>
    Sub LectureNotes2(control As IRibbonControl) Implements IComments.LectureNotes2
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For an online lecture notes, the complete URL should be used preceded by the words 'Retrieved from:'.")
    End Sub
    Sub PowerPointPresentation2(control As IRibbonControl) Implements IComments.PowerPointPresentation2
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For an online PowerPoint presentation, the complete URL should be used preceded by the words 'Retrieved from:'.")
    End Sub
    Sub Website(control As IRibbonControl) Implements IComments.Website
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For a website, the complete URL should be used preceded by the words 'Retrieved from:'.")
    End Sub
    ''' <summary>
    ''' ArchivedentryinWikipedia asks for the complete URL in place of a DOI. EntryinWikipedia near
    ''' the end asks for a retrieval date before the URL instead, so the two Wikipedia buttons give
    ''' different advice.
    ''' </summary>
    Sub ArchivedentryinWikipedia(control As IRibbonControl) Implements IComments.ArchivedentryinWikipedia
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When no DOI is available for an archived entry in Wikipedia, the complete URL should be used in place of the DOI preceded by the words 'Retrieved from:'.")
    End Sub
    ''' <summary>
    ''' The map, art, music, interview, streaming video and television handlers all use "For an
    ''' online X, the complete URL should be used preceded by" and differ only in the noun. Editing
    ''' the pattern in one of them without the others makes notes on neighbouring citations read
    ''' differently.
    ''' </summary>
    Sub Map(control As IRibbonControl) Implements IComments.Map
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For an online map, the complete URL should be used preceded by the words 'Retrieved from:'.")
    End Sub
    Sub Art(control As IRibbonControl) Implements IComments.Art
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For an online art object, the complete URL should be used preceded by the words 'Retrieved from:'.")
    End Sub
    Sub MusicRecordingsingletrackorAlbum(control As IRibbonControl) Implements IComments.MusicRecordingsingletrackorAlbum
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For an online musical recording, the complete URL should be used preceded by the words 'Retrieved from:'.")
    End Sub
    Sub RecordedInterview(control As IRibbonControl) Implements IComments.RecordedInterview
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For an online recorded interview, the complete URL should be used preceded by the words 'Retrieved from:'.")
    End Sub
    Sub VideoStreamingVideo(control As IRibbonControl) Implements IComments.VideoStreamingVideo
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For an online streaming video, the complete URL should be used preceded by the words 'Retrieved from:'.")
    End Sub
    Sub Televisionseriesorepisode(control As IRibbonControl) Implements IComments.Televisionseriesorepisode
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For an online television series or episode, the complete URL should be used preceded by the words 'Retrieved from:'.")
    End Sub
    Sub SpeechRecordingorTranscript(control As IRibbonControl) Implements IComments.SpeechRecordingorTranscript
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When no DOI is available for an online transcript or recording, the complete URL should be used in place of the DOI preceded by the words 'Retrieved from:'.")
    End Sub
    ''' <summary>
    ''' The Facebook, Twitter, Tweet and blog handlers differ by one phrase each. Each is still a
    ''' separate Sub bound to exactly one IComments member, so every button keeps its own wording.
    ''' </summary>
    Sub FacebookPage2(control As IRibbonControl) Implements IComments.FacebookPage2
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For a Facebook page, the complete URL should be used preceded by the words 'Retrieved from:'.")
    End Sub
    Sub FacebookNote2(control As IRibbonControl) Implements IComments.FacebookNote2
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For a Facebook note, the complete URL should be used preceded by the words 'Retrieved from:'.")
    End Sub
    Sub FacebookStatusUpdate2(control As IRibbonControl) Implements IComments.FacebookStatusUpdate2
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For a Facebook status update, the complete URL should be used preceded by the words 'Retrieved from:'.")
    End Sub
    Sub TwitterUpdate2(control As IRibbonControl) Implements IComments.TwitterUpdate2
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For a Twitter update, the complete URL should be used preceded by the words 'Retrieved from:'.")
    End Sub
    Sub Tweet3(control As IRibbonControl) Implements IComments.Tweet3
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For a Tweet, the complete URL should be used preceded by the words 'Retrieved from:'.")
    End Sub
    Sub Blog2(control As IRibbonControl) Implements IComments.Blog2
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For a blog, the complete URL should be used preceded by the words 'Retrieved from:'.")
    End Sub
    ''' <summary>
    ''' The video game review and peer commentary notes use the "in place of the DOI" wording.
    ''' BlogCommentary below leaves it out, so two commentary buttons give different guidance.
    ''' </summary>
    Sub Reviewofavideogame(control As IRibbonControl) Implements IComments.Reviewofavideogame
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When no DOI is available for an online review of a video game, the complete URL should be used in place of the DOI preceded by the words 'Retrieved from:'.")
    End Sub
    Sub PeerCommentary(control As IRibbonControl) Implements IComments.PeerCommentary
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When no DOI is available for peer commentary, the complete URL should be used in place of the DOI preceded by the words 'Retrieved from:'.")
    End Sub
    Sub BlogCommentary(control As IRibbonControl) Implements IComments.BlogCommentary
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For commentary on a blog, the complete URL should be used preceded by the words 'Retrieved from:'.")
    End Sub
    ''' <summary>
    ''' The government report, press release, fact sheet, brochure and policy brief notes all say
    ''' "electronically obtained". Each one applies only to a copy retrieved online, and no handler
    ''' in this region covers the printed form.
    ''' </summary>
    Sub governmentreport2(control As IRibbonControl) Implements IComments.governmentreport2
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When no DOI is available for an electronically obtained government report, the complete URL should be used in place of the DOI preceded by the words 'Retrieved from:'.")
    End Sub
    Sub Pressrelease2(control As IRibbonControl) Implements IComments.Pressrelease2
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When no DOI is available for an electronically obtained press release, the complete URL should be used in place of the DOI preceded by the words 'Retrieved from:'.")
    End Sub
    Sub Factsheet(control As IRibbonControl) Implements IComments.Factsheet
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When no DOI is available for an electronically obtained fact sheet, the complete URL should be used in place of the DOI preceded by the words 'Retrieved from:'.")
    End Sub
    Sub Brochure2(control As IRibbonControl) Implements IComments.Brochure2
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When no DOI is available for an electronically obtained brochure, the complete URL should be used in place of the DOI preceded by the words 'Retrieved from:'.")
    End Sub
    Sub PolicyBrief(control As IRibbonControl) Implements IComments.PolicyBrief
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When no DOI is available for an electronically obtained policy brief, the complete URL should be used in place of the DOI preceded by the words 'Retrieved from:'.")
    End Sub
    Sub NoDOI3(control As IRibbonControl) Implements IComments.NoDOI3
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For this source provide a URL to the source provider or publisher immediately following the words 'Retrieved from' in place of the DOI.")
    End Sub
    ''' <summary>
    ''' From here through SoftwareMobileAppFacebookApp, the notes ask for a homepage, provider,
    ''' library, database or publisher URL rather than the item's own address. Each ends with a
    ''' sentence forbidding a direct link to the item, which sets this group apart from the
    ''' complete-URL group above. Many of these literals end with a space after the final period,
    ''' and that space is stored in the comment text.
    ''' </summary>
    Sub JournalarticlewithoutDOIwhenDOIisnotavailable(control As IRibbonControl) Implements IComments.JournalarticlewithoutDOIwhenDOIisnotavailable
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When no DOI is available for an electronically obtained journal article, the URL for the journal should be used in place of the DOI preceded by the words 'Retrieved from:'. Do not provide a direct URL to the article. ")
    End Sub
    Sub Magazinearticle(control As IRibbonControl) Implements IComments.Magazinearticle
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When no DOI is available for an electronically obtained magazine article, the URL for the magazine homepage should be used in place of the DOI preceded by the words 'Retrieved from:'. Do not provide a direct URL to the article. ")
    End Sub
    Sub Newspaperarticle(control As IRibbonControl) Implements IComments.Newspaperarticle
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When no DOI is available for an electronically obtained newspaper article, the URL for the newspaper homepage should be used in place of the DOI preceded by the words 'Retrieved from:'. Do not provide a direct URL to the article. ")
    End Sub
    Sub ElectronicVersionofaPrintBook(control As IRibbonControl) Implements IComments.ElectronicVersionofaPrintBook
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When no DOI is available for an electronic version of a print book, the URL for the provider (e.g., http://www.amazon.com) should be used in place of the DOI preceded by the words 'Retrieved from:'. Do not provide a direct URL to the book. ")
    End Sub
    Sub Entirebookfromanonlinelibrary(control As IRibbonControl) Implements IComments.Entirebookfromanonlinelibrary
        ' Example addresses in these notes, such as the library one here, are plain text inside
        ' the message. The handler never builds or opens them.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When no DOI is available for a book obtained from an online library, the URL for the library (e.g., http://www.library.com) should be used in place of the DOI preceded by the words 'Retrieved from:'. Do not provide a direct URL to the book. ")
    End Sub
    Sub Limitedcirculationbookormonographfromelectronicdatabase(control As IRibbonControl) Implements IComments.Limitedcirculationbookormonographfromelectronicdatabase
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When no DOI is available for a book obtained from an electronic database, the URL for the database (e.g., http://www.homepageofDB.com) should be used in place of the DOI preceded by the words 'Retrieved from:'. Do not provide a direct URL to the book. ")
    End Sub
    Sub Doctoraldissertationfromaninstitutionaldatabase(control As IRibbonControl) Implements IComments.Doctoraldissertationfromaninstitutionaldatabase
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When no DOI is available for a book obtained from an institutional database, the URL for the database (e.g., http://www.stateuniversity.example/db/) should be used in place of the DOI preceded by the words 'Retrieved from:'. Do not provide a direct URL to the dissertation. ")
    End Sub
    ''' <summary>
    ''' The music, podcast, data set, measurement instrument and software notes open with "When
    ''' using ... as a source" and never mention a DOI. Their only instruction is the publisher URL,
    ''' plus the ban on a direct link.
    ''' </summary>
    Sub MusicRecordingrepublished2(control As IRibbonControl) Implements IComments.MusicRecordingrepublished2
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When using a republished musical recording as a source, the URL for the publisher should be used preceded by the words 'Retrieved from:'. Do not provide a direct URL to the recording. ")
    End Sub
    Sub AudioPodcast2(control As IRibbonControl) Implements IComments.AudioPodcast2
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When using a podcast as a source, the URL for the publisher should be used preceded by the words 'Retrieved from:'. Do not provide a direct URL to the podcast. ")
    End Sub
    Sub DataSet(control As IRibbonControl) Implements IComments.DataSet
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When using a data set as a source, the URL for where the data set is published should be used preceded by the words 'Retrieved from:'. Do not provide a direct link to the data set. ")
    End Sub
    Sub MeasurementInstrument(control As IRibbonControl) Implements IComments.MeasurementInstrument
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When using a measurement instrument as a source, the URL for publisher of the instrument should be used preceded by the words 'Retrieved from:'. Do not provide a direct link to instrument. ")
    End Sub
    Sub SoftwareMobileAppFacebookApp(control As IRibbonControl) Implements IComments.SoftwareMobileAppFacebookApp
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When using software as a source, the URL for publisher of the software preceded by the words 'Retrieved from:'. Do not provide a direct link to the software. ")
    End Sub
    ''' <summary>
    ''' The three abstract handlers change the lead-in to "Abstract retrieved from:".
    ''' Abstractassecondarysource2 also asks for a database name rather than a URL.
    ''' </summary>
    Sub Abstractasoriginalsource(control As IRibbonControl) Implements IComments.Abstractasoriginalsource
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When no DOI is available for an abstract, the URL for the publisher homepage should be used in place of the DOI preceded by the words 'Abstract retrieved from:'. Do not provide a direct URL to the abstract. ")
    End Sub
    Sub Abstractassecondarysource2(control As IRibbonControl) Implements IComments.Abstractassecondarysource2
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When no DOI is available for an abstract as a secondary source, the name of the database be used in place of the DOI preceded by the words 'Abstract retrieved from:'. Do not provide a direct URL to the abstract or a URL. ")
    End Sub
    Sub Conferencepaperabstract(control As IRibbonControl) Implements IComments.Conferencepaperabstract
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When no DOI is available for an abstract of a conference paper, a the URL for the conference abstracts should be used in place of the DOI preceded by the words 'Abstract retrieved from:'. Do not provide a direct URL to the abstract. ")
    End Sub
    ''' <summary>
    ''' This handler and the ERIC handler ask for the name of a database or database service and end
    ''' with "Do not provide a URL". As in Abstractassecondarysource2, the student is told to give
    ''' no link at all.
    ''' </summary>
    Sub Doctoraldissertationormastersthesisretrievedfromadatabaseservice(control As IRibbonControl) Implements IComments.Doctoraldissertationormastersthesisretrievedfromadatabaseservice
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When no DOI is available for an dissertation or thesis from a database service, the name of the database should be used in place of the DOI preceded by the words 'Retrieved from:'. Do not provide a URL. ")
    End Sub
    Sub InformallypublishedorselfarchivedworkfromERIC(control As IRibbonControl) Implements IComments.InformallypublishedorselfarchivedworkfromERIC
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When no DOI is available for an informally or self-archived work from a database service, the name of the database service should be used in place of the DOI preceded by the words 'Retrieved from:'. Do not provide a URL. ")
    End Sub
    ''' <summary>
    ''' The last three handlers drop the "Retrieved from:" pattern. The Wikipedia note places a
    ''' retrieval date between "Retrieved" and the URL, and the NGO and institutional archive notes
    ''' place a website name before the URL.
    ''' </summary>
    Sub EntryinWikipedia(control As IRibbonControl) Implements IComments.EntryinWikipedia
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When an entry in Wikipedia is used as a source, provide the date (e.g., Nov 19, 2912) immediately following the word 'Retrieved' and preceding the URL.")
    End Sub
    Sub nongovernmentalorganization(control As IRibbonControl) Implements IComments.nongovernmentalorganization
        ' In this literal and the next, the example stops at "website: " with nothing after the
        ' colon. The comment therefore shows where the URL belongs without giving a sample
        ' address.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When a NGO report is used as a source provide the name of the NGO and the URL immediately following the words 'Retrieved from' (e.g., Great People NGO website: ).")
    End Sub
    Sub Reportfrominstitutionalarchive(control As IRibbonControl) Implements IComments.Reportfrominstitutionalarchive
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When an institutional archive report is used as a source provide the name of the institution website and the URL immediately following the words 'Retrieved from' (e.g., Ohio State Center of Excellence website: ).")
    End Sub
#End Region

End Class
