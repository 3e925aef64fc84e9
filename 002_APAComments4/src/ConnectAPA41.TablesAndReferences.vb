Imports Extensibility
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Core
Imports Office = Microsoft.Office.Core
Imports Word = Microsoft.Office.Interop.Word

Partial Public Class ConnectAPA41
    Implements Extensibility.IDTExtensibility2, Microsoft.Office.Core.IRibbonExtensibility, CustomComments.IComments

#Region "Respond - Ribbon"


    ''' <summary>
    ''' Ribbon onAction callbacks are looked up by name when the button is clicked. Each handler
    ''' must therefore stay Public, keep its exact name and keep the single IRibbonControl
    ''' parameter. A renamed or re-signatured handler leaves its button doing nothing, and
    ''' Office only reports the error when add-in user interface errors are switched on. The
    ''' control argument is never read, so the handler behaves the same whatever id or tag the
    ''' button has.
    ''' </summary>
    Public Sub Figureconsistency(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> figure consistency
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        ' The comment collection and the anchor range both come from the same Selection at the
        ' moment of the click, so the comment lands on whatever is selected in the active
        ' document, not in any document remembered earlier.
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        ' Nothing checks for an existing comment, so every click adds another comment, even
        ' when the same text is already attached to this range. Comments.Add raises a
        ' COMException where Word does not allow a comment. There is no Try here, so that
        ' error goes back to the ribbon host and no comment is created.
        cms.Add(cmsr, "Figures that are related and express similar priority in the text should be consistent in the amount of space that is used for each of them.")
    End Sub
    ''' <summary>
    ''' This handler's text repeats, word for word, the messages of TablesCombine and
    ''' TablesFormat. A wording change to either rule has to be made here as well, or the three
    ''' buttons will disagree.
    ''' </summary>
    Public Sub TablesText(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> tables
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        cms.Add(cmsr, "Important highlights of tables should be mentioned in text and the reader should be directed to specific and important information. However, the table itself should not be a repeat of what the text has already explained. If two tables repeat the same data it is best to combine these tables into one. All tables should have the same format throughout the paper.")
    End Sub
    Public Sub TablesCombine(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> tables
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        ' This is the same sentence that sits in the middle of the TablesText message.
        cms.Add(cmsr, "If two tables repeat the same data it is best to combine these tables into one.")
    End Sub
    Public Sub TablesFormat(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> tables
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        ' This is the same sentence that ends the TablesText message.
        cms.Add(cmsr, "All tables should have the same format throughout the paper.")
    End Sub
    Public Sub TableDesign(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> table design
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        cms.Add(cmsr, "The table should contain a limited amount of information and focus on only what is necessary and relevant to the primary purpose. A table should have a clear and intelligent design that is organized rationally.")
    End Sub
    Public Sub TableTitles(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> table design
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        cms.Add(cmsr, "Table titles should be direct and concise with a balance between wordiness and vagueness.")
    End Sub
    Public Sub TableHeadings(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> table design
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        cms.Add(cmsr, "Headings within the table provide clarity and establish how the format is structured.")
    End Sub
    Public Sub TableDecimals(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> table design
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        cms.Add(cmsr, "Be consistent with decimal values within the table.")
    End Sub
    Public Sub TooComplicated(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> too complicated/confusing
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        cms.Add(cmsr, "The way you are presenting this concept or data is too complicated or confusing for your readers. Consider separating your data/points into multiple tables or graphs and presenting in combination with text to increase clarity and readability.")
    End Sub
    Public Sub PresentasText(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> present as text
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        cms.Add(cmsr, "By presenting this section as text, you may significantly increase its clarity or readability for your audience.")
    End Sub
    Public Sub PresentasGraph(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> present as graph
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        cms.Add(cmsr, "By presenting this section as a graph, you may significantly increase its clarity or readability for your audience.")
    End Sub
    Public Sub PresentasTable(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> present as table
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        cms.Add(cmsr, "By presenting this section as a table, you may significantly increase its clarity or readability for your audience.")
    End Sub
    Public Sub GeneralUse(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> general uses
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        ' The chapter, section and page reference is part of the literal text and is shown to
        ' the student as typed. In "(Chapter 4, 4.23, p. 107)", 4 is the chapter, 4.23 the
        ' section and 107 the page. Keep that order in new messages so all buttons read alike.
        cms.Add(cmsr, "When using an unfamiliar abbreviation for the first time, write out the full word and follow it with the abbreviation in parentheses. Then use only the abbreviation in all successive contexts (Chapter 4, 4.23, p. 107).")
    End Sub
    Public Sub CommonAbbreviations(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> common abbreviations
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        ' "pp." marks a page span, here pages 107 through 108, while "p." marks a single page.
        cms.Add(cmsr, "Abbreviations must fully be explained with the exception of those that are found as words in the dictionary (Chapter 4, 4.24, pp. 107-108).")
    End Sub
    Public Sub AbbBeginningaSentence(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> abbreviations at the beginning of sentences
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        ' The hyphenated example inside the message is literal text, and the capital after the
        ' hyphen is the point being taught, so it must stay as written.
        cms.Add(cmsr, "When beginning a sentence, always use the written form (as opposed to an abbreviated form) of a word. When writing out the written word of the abbreviation at the beginning of a sentence the first letter should be capitalized in every part of the replacing word (e.g., S-Adenosyl); (Chapter 4, 4.30, p. 111).")
    End Sub
    Public Sub LatinAbbreviations(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> latin abbreviations
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        cms.Add(cmsr, "Latin abbreviations are acceptable for use within parenthetical notation in a paper, but in text, Latin abbreviations should not be used and should be effectively written out so as not to take away from the professional manner of the writing (Chapter 4, 4.26, p. 108).")
    End Sub
    Public Sub AbbPlural(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> plural abbreviations
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        cms.Add(cmsr, "When using the plural form of an abbreviation, do not use an apostrophe; only add an S (not in italics) to the end of the abbreviation (Chapter 4, 4.29, p. 110).")
    End Sub
    Public Sub OverUnderUse(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> over/under use of abbeviations
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        cms.Add(cmsr, "Avoid overuse or underuse of abbreviations (Chapter 4, 4.22, pp. 106-107).")
    End Sub
    Public Sub ScientificUnitofMeasurement(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> scientific unit of measurement
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        cms.Add(cmsr, "If a scientific unit of measurement is used following a numerical value, then abbreviations and symbols can be used; otherwise the units of measurements should be written out (Chapter 4, 4.27, pp. 108-109).")
    End Sub
    Public Sub CommonJournalAbbreviations(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> common journal abbreviations
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        cms.Add(cmsr, "The best rule of thumb is to assume that the reader is not familiar with the abbreviation and to write the word out the first time it appears, regardless of what scientific journal recognizes it (Chapter 4, 4.25, p. 108).")
    End Sub
    Public Sub RefNewPage(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> references - new page
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        ' RefNewPage, RefHeading, HangingIndent and RefReferenceDetails all cite Chapter 2,
        ' 2.11, p. 37. A correction to that citation has to be repeated in each of them.
        cms.Add(cmsr, "The reference page should start on a separate page (Chapter 2, 2.11, p. 37).")
    End Sub
    Public Sub HeadingFormat(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> format (reference)
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        ' Unlike most messages, this one carries no chapter or page reference.
        cms.Add(cmsr, "The reference page heading should be in non-bold regular font. It is not considered in the levels of headings for the paper.")
    End Sub
    Public Sub RefHeading(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> references - heading
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        ' Quotation marks inside these literals are single quotes, because a double quote
        ' would end the VB string unless it were written twice.
        cms.Add(cmsr, "The reference page heading should be either 'References' or 'Reference' (when there is only one) (Chapter 2, 2.11, p. 37).")
    End Sub
    Public Sub HangingIndent(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> hanging indent
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        cms.Add(cmsr, "The reference page should be in hanging indent format (Chapter 2, 2.11, p. 37).")
    End Sub
    Public Sub RefDoubleSpace(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> references - double-space
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        cms.Add(cmsr, "The reference page should be double-spaced (Chapter 6, p. 180).")
    End Sub
    Public Sub RefReferenceMismatch(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> references - reference-citation mismatch
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        ' This message states a fact about the selected entry rather than a rule, so it has no
        ' citation. It only reads correctly when the selection is a reference-list entry.
        cms.Add(cmsr, "This reference does not have a corresponding citation in your paper. This may be due to oversight or you may have not included all of the authors in the citation or reference listing.")
    End Sub
    Public Sub RefReferenceDetails(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> references - reference details
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        cms.Add(cmsr, "The references should be sufficient to back up the research but do not need to be tedious and unnecessarily lengthy (Chapter 2, 2.11, p. 37).")
    End Sub
    Public Sub ExPeriodical(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> example periodical
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        ' The text passed to Comments.Add is a plain string, so no part of it can appear in
        ' italics. The message therefore says in words which parts of the sample reference are
        ' italic. In the sample, 2 is the volume, 3 the issue in parentheses, and 120-142 the
        ' page range.
        cms.Add(cmsr, "An example of a typical reference of a periodical is as follows: Andrew, B. C. (2009). A study of child learning styles. Children Science Quarterly, 2(3), 120-142. The author surname and initials appear first followed by the year of publication in parentheses; the article title appears second; the journal name appears third in italics followed by volume number also in italics; the issue number follows in parentheses; and page numbers at the end (Chapter 6, 6.27-6.30, pp. 184-186).")
    End Sub
    Public Sub ExBooks(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> example books
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        ' The sample references are written inside parentheses with "e.g.," so they read as
        ' examples within the sentence. Their italics are described in words for the same
        ' reason as in ExPeriodical.
        cms.Add(cmsr, "All books should be referenced with author name and year first and title of the work in italics following surname and year (e.g., Smith, S. S. (2000). Child learning styles.). Location and publisher, 'Retrieved from' and a URL, or doi should follow the book title if applicable depending on availability. In the case of multiple editions replace the author name with the editor name and follow editor surname and initials with Ed. In parentheses (e.g., Samuel, S. S. (Ed.). (2003). Child learning styles.) (Chapter 7, 7.02, pp. 202-205).")
    End Sub
    Public Sub ExReports(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> example reports
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        ' The contract number in parentheses shows where a report's assigned number goes,
        ' between the title and the location.
        cms.Add(cmsr, "In general, technical and research reports should be formatted as a book containing; author surname and year, title of the work, assigned number, location and publisher (e.g., Smith, S. S. (2000). Child learning styles (Contract No. 325). Washington, DC: PappasVolk Publishing Inc.) (Chapter 7, 7.03, pp. 205-206).")
    End Sub
    Public Sub ExMeetingsandSymposia(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> example meetings and symposia
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        ' This handler gives the reference format for meetings and symposia.
        ' RefMeetingsandSymposia gives the date rule for them, drawn from the same section
        ' 7.04.
        cms.Add(cmsr, "Meetings and Symposia should be referenced in book or periodical format. If the proceedings are from a book then format the reference as a book, if the proceedings are part of a regular publication then it should be referenced in periodical format (Chapter 7, 7.04, pp. 206-207).")
    End Sub
    Public Sub ExUnpublishedSources(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> example unpublished sources 
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        cms.Add(cmsr, "Unpublished sources should be referenced with author surname and year, title of work in italics, and note stating unpublished paper (e.g., Smith, S. S. (2000). Child learning styles. Unpublished paper.) or other applicable statements (Chapter 7, 7.09, pp. 211-212).")
    End Sub
    Public Sub RefGreatReferencePage(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> great reference page
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        ' This is praise rather than a rule, so it carries no citation.
        cms.Add(cmsr, "Great reference page!")
    End Sub
    Public Sub Alphabetical(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> alphabetical
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        ' Unlike the ordering rules that follow it, this one has no chapter reference.
        cms.Add(cmsr, "The order of the reference page should be alphabetical by last name, letter by letter.")
    End Sub
    Public Sub SameAuthor(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> same author
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        cms.Add(cmsr, "If there are multiple works by the same author(s), then order by year from earliest to latest (Chapter 6, 6.23, p. 182).")
    End Sub
    Public Sub SameAuthorwithCoauthors(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> same author with co-authors
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        ' This rule and the two next to it all cite Chapter 6, 6.23, p. 182, and together they
        ' describe how to order entries by the same author.
        cms.Add(cmsr, "Entries with one author should come before entries with that same author and multiple other authors (Chapter 6, 6.23, p. 182).")
    End Sub
    Public Sub SameAuthorsSameYear(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> same authors same year
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        cms.Add(cmsr, "Works published in the same year by the same authors are arranged alphabetically by the first significant word in the title. If the works are a part of a series they are arranged in the order of the series (Chapter 6, 6.23, p. 182).")
    End Sub
    Public Sub RefNoAuthor(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> no author
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        ' This message is about where a no-author work sorts in the reference list.
        ' RefRefNoAuthor, citing the same 6.23, p. 183, is about what fills the author slot in
        ' that entry.
        cms.Add(cmsr, "Works with no author should be alphabetized by the first significant word in the title (Chapter 6, 6.23, p. 183).")
    End Sub
    Public Sub OrganizationAuthor(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> organization author
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        ' This message is about where an organization-authored work sorts.
        ' RefOrganizationAuthor is about how the organization's name is written inside the
        ' entry.
        cms.Add(cmsr, "Work with an organization listed as the author should be placed in alphabetical order by the first significant word in the organization name (Chapter 6, 6.23, p. 183).")
    End Sub
    Public Sub RefSourceInappropriate(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> resources - source not appropriate
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        cms.Add(cmsr, "This source is not appropriate for this paper.")
    End Sub
    Public Sub RefPunctuation(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> references - punctuation
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        cms.Add(cmsr, "Appropriate punctuation is missing in this reference; see examples in Chapter 7 for specific clarification on reference form.")
    End Sub
    Public Sub RefIssueNumber(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> references - issue number
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        ' "Paginated by issue" means page numbering restarts at 1 in each issue. For a journal
        ' whose pages run on across a whole volume, the issue number may be left out.
        cms.Add(cmsr, "Issue number is only required for journals that are paginated by issue (i.e., each issue begins at 1) (Chapter 7, 7.01, p. 199).")
    End Sub
    Public Sub RefUseBrackets(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> references - use brackets
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        ' The square brackets are literal text showing the student the exact labels to use.
        ' They have no special meaning in a VB string.
        cms.Add(cmsr, "For special issues, special sections, abstracts, monographs, and editorials follow the title with brackets indicating the type of source (i.e., [Special Issue], [Special section], [Abstract], [Monograph], or [Editorial]) (Chapter 7, 7.01, pp. 201-202).")
    End Sub
    Public Sub RefAuthorName(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> author name
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        cms.Add(cmsr, "The surname of the author should appear first followed by the first and middle initial (Chapter 6, 6.27, p. 184).")
    End Sub
    Public Sub RefMultipleAuthors(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> multiple authors
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        ' The limit is seven names listed in full. At eight or more authors
        ' RefMorethanSevenAuthors applies instead, so the two messages must keep the same
        ' threshold.
        cms.Add(cmsr, "List all authors in the reference up until and including seven authors (Chapter 6, 6.27, p. 184).")
    End Sub
    Public Sub RefMorethanSevenAuthors(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> more than seven authors
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        ' With eight authors this gives six names, the ellipsis, then the eighth name, so
        ' seven names appear. With twenty authors it still gives seven names.
        cms.Add(cmsr, "For more than seven authors, list the first six names followed by three ellipses ( . . . ) and the last author's name (Chapter 6, 6.27, p. 184; Chapter 7, Example 2).")
    End Sub
    Public Sub RefAuthorContribution(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> order by contribution
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        ' This is the only author rule here without a citation.
        cms.Add(cmsr, "Do not alphabetize authors within the same references. Authors are ordered based on their contribution to the piece.")
    End Sub
    Public Sub RefAmpersandnotAnd(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> ampersand and
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        cms.Add(cmsr, "Do not use 'and' between authors. Use an ampersand before the last author named (Chapter 6, p. 182; Chapter 7 gives specific samples).")
    End Sub
    Public Sub RefSpacebetweenAuthorInitals(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> space between author initials
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        ' Per this message, "A. B." is right and "A.B." is wrong. The rule has no citation.
        cms.Add(cmsr, "There should be a space between the period after the author's first name initial and the author's middle initial.")
    End Sub
    Public Sub RefOrganizationAuthor(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> organization author
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        cms.Add(cmsr, "When an organization is the author, be sure to include the full name of the organization followed by a period prior to the publication date (Chapter 6, 6.27, p. 184).")
    End Sub
    Public Sub RefRefNoAuthor(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> no author
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        cms.Add(cmsr, "In works with no author, the title takes the author position (Chapter 6, 6.23, p. 183).")
    End Sub
    Public Sub RefAuthorEditors(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> author editors
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        ' The sample "(Kennedy, A. B. (Ed.)" is opened inside the sentence and shown to the
        ' student exactly as typed here.
        cms.Add(cmsr, "When referencing an edited book (not a chapter in an edited book) the editors of the book should take the place of the author name (Kennedy, A. B. (Ed.) (Chapter 6, 6.27, p. 184).")
    End Sub
    Public Sub RefDate(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> date
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        ' The date messages that follow share Chapter 6, 6.28, p. 185, apart from
        ' RefMeetingsandSymposia, which cites 7.04, p. 206.
        cms.Add(cmsr, "The publication date should follow the author(s) in the reference in parentheses (e.g., Kennedy, A. (2010) (Chapter 6, 6.28, p. 185); (Chapter 7 gives specific examples).")
    End Sub
    Public Sub RefDateMagazinesNewspapers(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> date magazines newspapers
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        ' The sample date "(2010, January 12)" shows the order year, month, day. Per this
        ' message, the day is left out when it is not available.
        cms.Add(cmsr, "For magazines and newspapers, the exact date (year, month and day (if available)) should be included in the date parentheses (e.g., Kennedy, A. (2010, January 12)) (Chapter 6, 6.28, p. 185); (Chapter 7 gives specific examples).")
    End Sub
    Public Sub RefMeetingsandSymposia(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> date meetings and symposia
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        ' Despite its name, this handler gives the date rule for meetings and symposia. Their
        ' reference format is given by ExMeetingsandSymposia.
        cms.Add(cmsr, "The date for meetings and symposia should include the year and month of the meeting (Chapter 7, 7.04, p. 206).")
    End Sub
    Public Sub RefDateInpress(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> date in press
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        ' The words "in press" replace the whole date inside the parentheses, so no year
        ' appears in that case.
        cms.Add(cmsr, "For a work that has been accepted for publication but has yet to be published use the words 'in press' in place of the date (e.g., Kennedy, A. (in press)) (Chapter 6, 6.28, p. 185).")
    End Sub
    Public Sub RefNoDate(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> no date
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        ' "n. d." goes inside the same parentheses that would otherwise hold the year.
        cms.Add(cmsr, "Place n. d. in the date parentheses when no date is available (Chapter 6, 6.28, p. 185).")
    End Sub
    Public Sub RefDatePeriod(ByVal control As Office.IRibbonControl)
        'microsoft custom tool bar button for responder -> date period
        Dim cms As Word.Comments = applicationObject.Selection.Comments
        Dim cmsr As Word.Range = applicationObject.Selection.Range
        ' This rule applies after any date form above, including "in press" and "n. d.".
        cms.Add(cmsr, "There should be a period after the date parentheses (Chapter 6, 6.28, p. 185).")
    End Sub

#End Region

End Class
