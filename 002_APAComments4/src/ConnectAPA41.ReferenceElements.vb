' Ribbon button handlers that each attach one fixed piece of reference-list guidance, as a Word
' comment, to whatever the user has selected in the active document. Every public Sub has the
' shape of an Office ribbon onAction callback, ignores the IRibbonControl it receives, and makes a
' single call to Selection.Comments.Add with the current Selection.Range and a literal string. No
' state is kept between calls, so the handlers can run in any order, and each click adds a new
' comment even if an identical one is already there. The one piece of shared state is the
' applicationObject field, which must be set before any button fires, or the member access throws.
' The strings splice in ChrW(160), the non-breaking space, so that chosen word pairs stay on one
' line in the comment balloon.
#Region "Imports"

Imports System
Imports Extensibility
Imports System.Runtime.InteropServices
Imports System.Reflection
Imports Microsoft.Office.Core
Imports System.Resources
Imports System.IO
Imports Microsoft.Office.Interop.Word
Imports CustomComments
Imports Word = Microsoft.Office.Interop.Word
Imports Office = Microsoft.Office.Core

#End Region

Partial Public Class ConnectAPA41
    Implements Extensibility.IDTExtensibility2, IRibbonExtensibility, IComments

#Region "reference comments"

#Region "References Design & Append"
    ''' <summary>
    ''' Builds its text by concatenation on every call. The non-breaking spaces inside the example
    ''' institution name keep its words together, so Word never wraps that name in the middle.
    ''' </summary>
    Public Sub Whitepaper(ByVal control As Office.IRibbonControl)
        ' Selection.Range is read once and passed as the anchor, so the comment covers exactly the
        ' selected text; with nothing selected, it attaches at the insertion point. No Try block
        ' is used, so a COM error from Word passes back to the ribbon caller.
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="When a white paper is used as a source provide the name of the institution website and the URL immediately following the words 'Retrieved from' (e.g.," & ChrW(160) & "Ohio State" & ChrW(160) & "University Center of Excellence" & ChrW(160) & "website: ).")
    End Sub
    ''' <summary>
    ''' Covers the author element when a web source has no author: the title moves into that slot
    ''' and is followed by a bracketed form description. The only non-breaking space joins "When" to
    ''' the next word.
    ''' </summary>
    Public Sub AuthorisMissing(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="When" & ChrW(160) & "there is no author for a website, substitute the title of the piece followed by a description of the form in brackets (e.g., [Blog Post]) for the author element of the reference entry.")
    End Sub

    ''' <summary>
    ''' Covers the date element when no date can be found or estimated. ApproximateDate covers the
    ''' case where a date can be estimated, so the two texts should be edited together to stay
    ''' consistent.
    ''' </summary>
    Public Sub DateisMissing(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="When there is no date for the website and there is no way to discern" & ChrW(160) & "an approximate date of the work," & ChrW(160) & "use (n.d.) for the date element of the reference entry.")
    End Sub
    ''' <summary>
    ''' Used instead of DateisMissing when a year can be reasonably estimated. The text prescribes
    ''' "ca." plus the year in brackets as the date element.
    ''' </summary>
    Public Sub ApproximateDate(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="When there is no date for the website" & ChrW(160) & "but you can reasonably approximate a date, use" & ChrW(160) & "ca. followed by the year in brackets for the date element of the reference entry.")
    End Sub
    ''' <summary>
    ''' A plain literal with no ChrW(160) spliced in, so Word alone decides where the comment text
    ''' wraps.
    ''' </summary>
    Public Sub TitleisMissing(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="When the title is missing, describe the document in brackets for the title element of the reference entry.")
    End Sub

    ''' <summary>
    ''' Example forms are bracketed pairs such as [Apparatus and software]. Non-breaking spaces
    ''' surround "name of the apparatus" so that phrase wraps as a block.
    ''' </summary>
    Public Sub Apparatus(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="For a apparatus, identify the form in brackets immediately following the" & ChrW(160) & "name of the apparatus" & ChrW(160) & "(e.g., [Apparatus and software] or [Apparatus and data set]).")
    End Sub
    ''' <summary>
    ''' Its example names two forms, [Data file] and [Database record]; the second also appears on
    ''' its own in the Database text, so both should be changed together.
    ''' </summary>
    Public Sub DataFile(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="For" & ChrW(160) & "a data file," & ChrW(160) & "identify the" & ChrW(160) & "form in brackets immediately following the title of the data file" & ChrW(160) & "(e.g., [Data file] or [Database record]) in the title element of the reference entry.")

    End Sub
    ''' <summary>
    ''' Same bracket-after-title template as DataFile, but worded for online tests and inventories,
    ''' with [Measurement instrument] as the sample form.
    ''' </summary>
    Public Sub Measurement(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="For" & ChrW(160) & "an online test or inventory," & ChrW(160) & "identify the" & ChrW(160) & "form in brackets immediately following the title of the" & ChrW(160) & "of the test or inventory" & ChrW(160) & "(e.g., [Measurement instrument]) in the title element of the reference entry.")

    End Sub
    ''' <summary>
    ''' Gives [Database record] as the only example form. The two empty lines after the call have no
    ''' effect.
    ''' </summary>
    Public Sub Database(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="For" & ChrW(160) & "a database record," & ChrW(160) & "identify the" & ChrW(160) & "form in brackets immediately following the title of the database record" & ChrW(160) & "(e.g., [Database record]) in the title element of the reference entry.")


    End Sub
    ''' <summary>
    ''' The text covers maps in general, with [Demographic map] as its example form. A non-breaking
    ''' space joins almost every word in the opening phrase.
    ''' </summary>
    Public Sub Demographic(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="For" & ChrW(160) & "a" & ChrW(160) & "map," & ChrW(160) & "identify the" & ChrW(160) & "form in brackets immediately following the title of the" & ChrW(160) & "map" & ChrW(160) & "(e.g., [Demographic map]) in the title element of the reference entry.")


    End Sub
    ''' <summary>
    ''' The lecture-notes variant of the bracket-after-title template. It directs the form to follow
    ''' "the title", without naming a title kind.
    ''' </summary>
    Public Sub Lecturenotes(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="For" & ChrW(160) & "lecture notes," & ChrW(160) & "identify the" & ChrW(160) & "form in brackets immediately following the title" & ChrW(160) & "(e.g., [Lecture notes]) in the title element of the reference entry.")

    End Sub
    ''' <summary>
    ''' Here the sample form is [PowerPoint slides], placed after the presentation title in the
    ''' title element.
    ''' </summary>
    Public Sub PowerPointPresentation(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="For" & ChrW(160) & "a" & ChrW(160) & "PowerPoint presentation," & ChrW(160) & "identify the" & ChrW(160) & "form in brackets immediately following the title of the" & ChrW(160) & "presentation (e.g., [PowerPoint slides]) in the title element of the reference entry.")


    End Sub
    ''' <summary>
    ''' Same template as Lecturenotes, with [Letter to the editor] as the bracketed form.
    ''' </summary>
    Public Sub LettertotheEditor(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="For" & ChrW(160) & "a" & ChrW(160) & "letter to the editor," & ChrW(160) & "identify the" & ChrW(160) & "form in brackets immediately following the title" & ChrW(160) & "(e.g., [Letter to the editor]) in the title element of the reference entry.")


    End Sub
    ''' <summary>
    ''' This and Photograph share one sentence, differing only in the noun and the bracketed form;
    ''' keep them identical apart from those words.
    ''' </summary>
    Public Sub Painting(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="For" & ChrW(160) & "a" & ChrW(160) & "painting, identify the" & ChrW(160) & "form in brackets immediately following the title of the" & ChrW(160) & "painting" & ChrW(160) & "(e.g., [Painting]) in the title element of the reference entry.")


    End Sub
    ''' <summary>
    ''' The photograph twin of Painting; the sample form is [Photograph].
    ''' </summary>
    Public Sub Photograph(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="For" & ChrW(160) & "a" & ChrW(160) & "photograph, identify the" & ChrW(160) & "form in brackets immediately following the title of the" & ChrW(160) & "photograph" & ChrW(160) & "(e.g., [Photograph]) in the title element of the reference entry.")


    End Sub
    ''' <summary>
    ''' The bracketed form [Supplemental material] goes after the title of that material in the
    ''' title element.
    ''' </summary>
    Public Sub Supplementalmaterial(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="For" & ChrW(160) & "supplemental material, identify the" & ChrW(160) & "form in brackets immediately following the title of the" & ChrW(160) & "supplemental material" & ChrW(160) & "(e.g., [Supplemental material]) in the title element of the reference entry.")

    End Sub
    ''' <summary>
    ''' Media types are listed as alternatives ([Audio file], [mp3], [Audio podcast] and others), so
    ''' the text tells the user to pick one rather than giving a single fixed form.
    ''' </summary>
    Public Sub Audio(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="For audio recording sources (e.g., interview, speech, etc.), identify media type" & ChrW(160) & "in brackets immediately following the title" & ChrW(160) & "(e.g., [Audio file], [Real media], [mp3], or [Audio podcast]) in the title element of the reference entry.")

    End Sub
    ''' <summary>
    ''' Inside a VB double-quoted string, '' is two literal apostrophes, not an escape, so the
    ''' comment shows each quoted phrase between doubled marks. Only "" inside the literal would
    ''' produce a double quote character.
    ''' </summary>
    Public Sub MusicRecordingAlbumBrackets(ByVal control As Office.IRibbonControl)
        ' The example puts both the artist and the medium in one bracket, separated by a
        ' semicolon, after the album title.
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="For" & ChrW(160) & "music album" & ChrW(160) & "sources," & ChrW(160) & "identify the" & ChrW(160) & "recording artist (if different from writer) preceded by the words ''Recorded by''" & ChrW(160) & "and the media type" & ChrW(160) & "preceded by the words ''Medium of recording:'' in brackets immediately following the title of the album" & ChrW(160) & "(e.g., [Recorded by F. A. Hartwell; Medium of recording: mp3]) in the title element of the reference entry.")

    End Sub
    ''' <summary>
    ''' Unlike the album handler, this text places two separate brackets: the artist after the album
    ''' title and the medium after the track title.
    ''' </summary>
    Public Sub MusicRecordingSingleBrackets(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="For" & ChrW(160) & "music single track on an" & ChrW(160) & "album sources, identify the" & ChrW(160) & "recording artist (if different from writer) preceded by the words ''Recorded by'' in brackets immediately after the title of the album (e.g., [Recorded by F. C. Pembrook]). Additionally, provide the media type" & ChrW(160) & "preceded by the words ''Medium of recording:'' in brackets immediately following the title of the track (e.g., [Medium of recording: mp3]) in the title element of the reference entry.")

    End Sub
    ''' <summary>
    ''' Covers video sources generally. The sample forms include [DVD], [Video podcast] and [Video
    ''' file].
    ''' </summary>
    Public Sub Video(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="For" & ChrW(160) & "video sources " & ChrW(160) & "(e.g., training video, tutorial, etc..) identify media type" & ChrW(160) & "in brackets immediately following the title" & ChrW(160) & "(e.g., [DVD], [Video podcast], [Video file], etc.) in the title element of the reference entry.")

    End Sub
    ''' <summary>
    ''' Uses "i.e." and lists exactly two allowed forms, audio or video podcast, where most handlers
    ''' give open-ended "e.g." examples.
    ''' </summary>
    Public Sub Podcast(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="For" & ChrW(160) & "podcasts" & ChrW(160) & "(audio" & ChrW(160) & "or video), identify" & ChrW(160) & "podcast type" & ChrW(160) & "in brackets immediately following the title" & ChrW(160) & "of the podcast (i.e., [Video podcast] or" & ChrW(160) & "[Audio podcast]) in the title element of the reference entry.")

    End Sub
    ''' <summary>
    ''' Covers a single episode or webisode. TelevisionSeriesEpisodeBrackets2 covers the series as a
    ''' whole, so a ribbon entry bound to the wrong one would give the wrong bracket text.
    ''' </summary>
    Public Sub TelevisionSeriesEpisodeBrackets(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="For" & ChrW(160) & "a television series" & ChrW(160) & "episode or webisode, identify the" & ChrW(160) & "form in brackets immediately following the title of the episode (i.e., [Television series episode] or [Television series webisode]) in the title element of the reference entry.")

    End Sub
    ''' <summary>
    ''' Despite the Episode in its name, this text covers a whole series, with [Television series]
    ''' as the only allowed form.
    ''' </summary>
    Public Sub TelevisionSeriesEpisodeBrackets2(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="For" & ChrW(160) & "a television series," & ChrW(160) & "identify the" & ChrW(160) & "form in brackets immediately following the title of the series (i.e., [Television series]) in the title element of the reference entry.")

    End Sub
    ''' <summary>
    ''' The bracket carries a labelled medium, as in [Medium: DVD], rather than a bare form name.
    ''' </summary>
    Public Sub MotionPicture(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="For" & ChrW(160) & "motion pictures, identify media type" & ChrW(160) & "followed by the word ''Medium'' in brackets immediately following the title of the motion picture" & ChrW(160) & "(e.g., [Medium: DVD]) in the title element of the reference entry.")

    End Sub
    ''' <summary>
    ''' Covers the post itself. Blog below covers comments on a post, and the two share the same
    ''' sentence apart from the form.
    ''' </summary>
    Public Sub BlogPost(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="For" & ChrW(160) & "a" & ChrW(160) & "blog post," & ChrW(160) & "identify the" & ChrW(160) & "form in brackets immediately following the title of the" & ChrW(160) & "blog post (e.g., [Blog post]) in the title element of the reference entry.")

    End Sub
    ''' <summary>
    ''' Its text covers a blog comment, giving [Blog comment] as the bracketed form.
    ''' </summary>
    Public Sub Blog(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="For" & ChrW(160) & "a" & ChrW(160) & "blog" & ChrW(160) & "comment," & ChrW(160) & "identify the" & ChrW(160) & "form in brackets immediately following the title of the" & ChrW(160) & "blog comment (e.g., [Blog comment]) in the title element of the reference entry.")

    End Sub

    ''' <summary>
    ''' The bracket holds the form, the quoted article title and the author. The string ends with
    ''' two ChrW(160) after the final period, so the comment text ends in two non-breaking spaces.
    ''' </summary>
    Public Sub PeerCommentaryBrackets(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="For peer commentary on an article," & ChrW(160) & "identify the form, the title of the article in quotes, and the author, in brackets immediately following the title of the" & ChrW(160) & "article (e.g., [Peer commentary on the paper ''Zombies unite to save the world,'' by J. R. Hartwell])" & ChrW(160) & "in the title element of the reference entry." & ChrW(160) & ChrW(160))

    End Sub
    ''' <summary>
    ''' Facebook1, Facebook2, TwitterUpdate3 and Tweet guide the title element. FacebookPage,
    ''' FacebookNote, TwitterUpdate and Tweet2 further down guide the author element for the same
    ''' source types, so which guidance a button gives depends on the handler its ribbon entry
    ''' names.
    ''' </summary>
    Public Sub Facebook1(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="For a" & ChrW(160) & "Facebook page, identify the form in brackets immediately following the title (e.g., [Facebook page]) in the title element of the reference entry.")

    End Sub
    ''' <summary>
    ''' The title-element text for a Facebook note; its author-element counterpart is FacebookNote.
    ''' </summary>
    Public Sub Facebook2(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="For a" & ChrW(160) & "Facebook note," & ChrW(160) & "identify the form in brackets immediately following the title (e.g., [Facebook note]) in the title element of the reference entry.")

    End Sub
    ''' <summary>
    ''' The title-element text for a Twitter update; its author-element counterpart is
    ''' TwitterUpdate.
    ''' </summary>
    Public Sub TwitterUpdate3(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="For a" & ChrW(160) & "Twitter update," & ChrW(160) & "identify the form in brackets immediately following the title (e.g., [Twitter update]) in the title element of the reference entry.")

    End Sub
    ''' <summary>
    ''' The title-element text for a Tweet; its author-element counterpart is Tweet2.
    ''' </summary>
    Public Sub Tweet(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="For a" & ChrW(160) & "Tweet, identify the form in brackets immediately following the title (e.g., [Tweet]) in the title element of the reference entry.")

    End Sub
    Public Sub VideoReviewBrackets(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="For a review of a video, identify the form, the video media, the title of the video, the producer, and copyright date" & ChrW(160) & "in brackets immediately following the title of the review (e.g., [Review of the DVD" & ChrW(160) & "Zombies Always Return, produced by Kellbrook Industries, 2009])" & ChrW(160) & "in the title element of the reference entry." & ChrW(160) & ChrW(160))

    End Sub
    ''' <summary>
    ''' Shares its example bracket word for word with VideoGameReviewAUthorElement. This one places
    ''' the bracket after the title of the review.
    ''' </summary>
    Public Sub VideoGameReviewBrackets(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="For a review of a video game," & ChrW(160) & "provide" & ChrW(160) & "the form, the video game name," & ChrW(160) & "the" & ChrW(160) & "producer, and the copyright date in brackets" & ChrW(160) & "immediately following the title of the review (e.g., [Review of the video game" & ChrW(160) & "Zombie Speedsters, produced by GameWorld, 2009])" & ChrW(160) & "in the" & ChrW(160) & "title element of the reference entry." & ChrW(160) & ChrW(160))
    End Sub
    ''' <summary>
    ''' PressReleaseBrackets through Mobile share one sentence, changing only the bracketed form, so
    ''' a wording change has to be copied into all six to keep them consistent.
    ''' </summary>
    Public Sub PressReleaseBrackets(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="Use brackets to define the form" & ChrW(160) & "(e.g., [Press release]) immediately following the italicized title of the electronic resource" & ChrW(160) & "in the title element of the reference entry.")

    End Sub
    ''' <summary>
    ''' The white-paper form of the shared template. Whitepaper at the top covers the retrieval
    ''' statement for the same source instead.
    ''' </summary>
    Public Sub WhitePaperBrackets(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="Use brackets to define the form" & ChrW(160) & "(e.g., [White paper]) immediately following the italicized title of the electronic resource" & ChrW(160) & "in the title element of the reference entry.")
    End Sub
    ''' <summary>
    ''' Template text with [Fact sheet] as the form.
    ''' </summary>
    Public Sub FactSheetBrackets(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="Use brackets to define the form" & ChrW(160) & "(e.g., [Fact sheet]) immediately following the italicized title of the electronic resource" & ChrW(160) & "in the title element of the reference entry.")

    End Sub
    ''' <summary>
    ''' Template text with [Brochure] as the form.
    ''' </summary>
    Public Sub BrochureBrackets(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="Use brackets to define the form" & ChrW(160) & "(e.g., [Brochure]) immediately following the italicized title of the electronic resource" & ChrW(160) & "in the title element of the reference entry.")
    End Sub
    ''' <summary>
    ''' Template text with [Policy brief] as the form.
    ''' </summary>
    Public Sub PolicyBriefBrackets(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="Use brackets to define the form" & ChrW(160) & "(e.g., [Policy brief]) immediately following the italicized title of the electronic resource" & ChrW(160) & "in the title element of the reference entry.")
    End Sub
    ''' <summary>
    ''' Template text with [Mobile application] as the form.
    ''' </summary>
    Public Sub Mobile(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="Use brackets to define the form" & ChrW(160) & "(e.g., [Mobile application]) immediately following the italicized title of the electronic resource" & ChrW(160) & "in the title element of the reference entry.")

    End Sub
    ''' <summary>
    ''' Handlers from here through Tweet2 direct the username into brackets inside the author
    ''' element, not the title element. Each string ends with one trailing non-breaking space.
    ''' </summary>
    Public Sub FacebookPage(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="For a" & ChrW(160) & "Facebook page use brackets in the" & ChrW(160) & "author element for the username immediately following the author name." & ChrW(160))

    End Sub
    ''' <summary>
    ''' The author-element text for a Facebook note; it differs from FacebookPage only in the source
    ''' noun.
    ''' </summary>
    Public Sub FacebookNote(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="For a" & ChrW(160) & "Facebook" & ChrW(160) & "note use brackets in the" & ChrW(160) & "author element for the username immediately following the author name." & ChrW(160))

    End Sub
    ''' <summary>
    ''' Same author-element template, applied to streaming video.
    ''' </summary>
    Public Sub StreamingVideo(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="For a" & ChrW(160) & "streaming video use brackets in the" & ChrW(160) & "author element for the username immediately following the author name." & ChrW(160))

    End Sub
    ''' <summary>
    ''' The author-element text for a Twitter update.
    ''' </summary>
    Public Sub TwitterUpdate(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="For a" & ChrW(160) & "Twitter update use brackets in the author element for the username immediately following the author name." & ChrW(160))

    End Sub
    ''' <summary>
    ''' The author-element text for a Tweet.
    ''' </summary>
    Public Sub Tweet2(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="For a" & ChrW(160) & "Tweet use brackets in the" & ChrW(160) & "author element for the username immediately following the author name." & ChrW(160))

    End Sub
    ''' <summary>
    ''' Covers a video game review with no author. It reuses the example bracket from
    ''' VideoGameReviewBrackets but leaves out where the bracket goes relative to a review title.
    ''' </summary>
    Public Sub VideoGameReviewAUthorElement(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="When there is no author for a review of a video game" & ChrW(160) & "provide" & ChrW(160) & "the form, the video game name," & ChrW(160) & "the" & ChrW(160) & "producer, and the copyright date in brackets" & ChrW(160) & "(e.g., [Review of the video game" & ChrW(160) & "Zombie Speedsters, produced by GameWorld, 2009])" & ChrW(160) & "in the title element of the reference entry." & ChrW(160) & ChrW(160))

    End Sub
    ''' <summary>
    ''' Places the database identifier after the period that ends the retrieval statement. The
    ''' example is wrapped in doubled opening parentheses exactly as the literal spells it.
    ''' </summary>
    Public Sub AbstractasSecondarySource(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="When using an abstract as a secondary source" & ChrW(160) & "identify the unique database identifier (e.g., accession number) of the source immediately following the period after" & ChrW(160) & "the Retrieved from statement" & ChrW(160) & "(e.g., ((Accession No. 8111202963))." & ChrW(160))

    End Sub
    ''' <summary>
    ''' Gives two placements: the document type in parentheses after the title, and the database
    ''' identifier after the retrieval statement.
    ''' </summary>
    Public Sub MastersThesisCommercialDatabase(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="When using a master's thesis or doctoral dissertation" & ChrW(160) & "from a commercial database identify the type of document in parentheses (e.g., Master's thesis) immediately following the title. In addition, provide the unique database identifier in parentheses (e.g., accession number) of the source immediately following the period after" & ChrW(160) & "the Retrieved from statement" & ChrW(160) & "(e.g., Accession No. 8111202963)." & ChrW(160))

    End Sub
    ''' <summary>
    ''' DissertationWeb and DissertationInstitutionalDatabase give only the document-type placement.
    ''' Their texts differ just in the source phrase, and neither mentions a database identifier.
    ''' </summary>
    Public Sub DissertationWeb(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="When using a master's thesis or doctoral dissertation" & ChrW(160) & "from the web identify the type of document in parentheses (e.g., Master's thesis) immediately following the title." & ChrW(160))
    End Sub
    ''' <summary>
    ''' The institutional-database variant; a non-breaking space surrounds "an institutional
    ''' database".
    ''' </summary>
    Public Sub DissertationInstitutionalDatabase(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="When using a master's thesis or doctoral dissertation" & ChrW(160) & "from" & ChrW(160) & "an institutional database" & ChrW(160) & "identify the type of document in parentheses (e.g., Master's thesis) immediately following the title." & ChrW(160))
    End Sub
    ''' <summary>
    ''' A ChrW(160) is followed by a literal space before "immediately", so two separator characters
    ''' appear at that point in the comment.
    ''' </summary>
    Public Sub SelfArchivedworkfromERIC(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="When using a self-archived work source" & ChrW(160) & "identify the unique database identifier in parentheses" & ChrW(160) & "(e.g., ED654321)" & ChrW(160) & " immediately following the period after" & ChrW(160) & "the Retrieved from statement.")

    End Sub

    ''' <summary>
    ''' Places the original publication year after the retrieval statement, not in the date element.
    ''' </summary>
    Public Sub RepublishedBook(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="When using a republished book, provide the original publication date (e.g., Originally work published 1891) immediately following the retrieved from statement.")
    End Sub
    ''' <summary>
    ''' The example report identifier is assembled almost entirely from non-breaking spaces, so the
    ''' agency prefix, label and number stay together on one line.
    ''' </summary>
    Public Sub GovernmentReport(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="When using a" & ChrW(160) & "government report" & ChrW(160) & "source" & ChrW(160) & "identify the unique" & ChrW(160) & "report identifier in parentheses" & ChrW(160) & "(e.g.," & ChrW(160) & "DOE" & ChrW(160) & "Publication No." & ChrW(160) & "654321)" & ChrW(160) & "immediately following the title in the title element.")

    End Sub
    ''' <summary>
    ''' The text covers reports from nongovernmental organizations, using the same
    ''' parenthesized-identifier layout as GovernmentReport with a generic report label.
    ''' </summary>
    Public Sub IntergovernmentalReport(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(Range:=applicationObject.Selection.Range, Text:="When using a" & ChrW(160) & "nongovernmental organization report as a source" & ChrW(160) & "identify the unique" & ChrW(160) & "report identifier in parentheses" & ChrW(160) & "(e.g.," & ChrW(160) & "Report No." & ChrW(160) & "654321)" & ChrW(160) & "immediately following the title in the title element.")

    End Sub
#End Region

#End Region
End Class
