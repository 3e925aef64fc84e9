' Adds ready-made APA feedback to a paper under review, one fixed message per ribbon button. Each
' public method is a button callback that puts a new comment on the current selection and then
' types its message into that comment. The methods share no state except applicationObject, whose
' selection is both where the comment is attached and where the text is typed. Every method makes
' the same two calls in the same order, and that order is what puts the message inside the comment
' instead of into the paper. Methods differ only in their string, so adding feedback means copying
' one method and changing its text.
Imports Microsoft.Office.Core
Imports Extensibility

'
'The Plug in class
'
Partial Public Class ConnectAPA41

    ''' <summary>
    ''' The single IRibbonControl parameter matches the ribbon onAction callback shape. It is never
    ''' read, so every control wired to this method produces the same text. The method has to stay
    ''' Public and keep its exact name for any ribbon markup that refers to it.
    ''' </summary>
    Public Sub CitationNeeded(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The comment is attached to the selected range exactly as it stands, so selecting three
        ' words marks just those three words. Nothing checks for an existing comment, so clicking
        ' twice on the same selection leaves two identical comments.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' TypeText inserts at the current selection, which after the Add call is inside the new
        ' comment. The message therefore becomes the comment body and the paper itself is
        ' unchanged. If this line ran before the Add call, the text would go into the paper at the
        ' selection and could replace the selected passage.
        applicationObject.Selection.TypeText("Citation needed.")
    End Sub

    ''' <summary>
    ''' Uses the same Add-then-TypeText pair as CitationNeeded. The longer message gives both
    ''' possible causes of a mismatch, so one button covers either case.
    ''' </summary>
    Public Sub CitationMismatch(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("This citation does not have a corresponding entry on the reference page. This may be due to oversight or you may have not included all of the authors in the citation or reference listing.")
    End Sub

    ''' <summary>
    ''' The example citation in this message nests parentheses inside parentheses. That is ordinary
    ''' text inside the VB literal and needs no escaping.
    ''' </summary>
    Public Sub ClassicalWorks(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Classical works should contain the abbreviation 'trans.' followed by year of translation or the word 'version' and the year of the version used. For religious texts, cite the specific passage followed by the translation (e.g., 1 Peter 1:1 (New American Standard)), (Chapter 6, 6.18, pp. 178-179).")
    End Sub

    ''' <summary>
    ''' Choose between this button and AnonymousAuthor by what the source shows. A work with no
    ''' author at all gets this one, which asks for the title and year. A work credited to
    ''' "Anonymous" gets AnonymousAuthor, which uses that word as the author name.
    ''' </summary>
    Public Sub UnknownAuthor(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("For a work that has an unknown author or a reference that is legal material cite in text the title and the year (Chapter 6, 6.15, p. 176).")
    End Sub

    Public Sub AnonymousAuthor(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("If the author is listed as being anonymous, use 'Anonymous' as the author name when cited in text (Chapter 6, 6.15, p. 177).")
    End Sub

    ''' <summary>
    ''' This message states the general rule: author, year, and page or paragraph. PageNumberMissing
    ''' and AuthorQuotes each flag just one of those parts, for when only one is absent.
    ''' </summary>
    Public Sub Required(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When quoting another work within the paper include author, year, and page citation or paragraph number.")
    End Sub

    Public Sub PageNumberMissing(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Page number is missing.")
    End Sub

    ''' <summary>
    ''' Only the author is mentioned in this message. A missing page number goes through
    ''' PageNumberMissing instead.
    ''' </summary>
    Public Sub AuthorQuotes(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Author is missing.")
    End Sub

    ''' <summary>
    ''' A double quote inside a VB string literal would have to be written twice. This message uses
    ''' single quotes throughout, including for the nested heading example, so it contains no double
    ''' quotes.
    ''' </summary>
    Public Sub PageParagraphUnavailable(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("In the instance that you are using an online source(s) that does not provide page or paragraph numbers then the heading in quotes followed by the paragraph number should be included after the author and year (e.g., '(Atwood, 2009, 'This is the Heading,' para. 3).')(Chapter 6, 6.05, p. 172).")
    End Sub

    ''' <summary>
    ''' The cutoff for this button and Morethan40 is 40 words. A 39-word quotation gets this inline,
    ''' double-quoted advice. A 40-word quotation gets Morethan40, whose text says "40 or more" even
    ''' though the method name says "more than".
    ''' </summary>
    Public Sub Fewerthan40(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("A quote fewer than 40 words should be implemented into the text with double quotation marks (Chapter 6, p. 171).")
    End Sub

    Public Sub Morethan40(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("A quote that contains 40 or more words should be displayed as a block (left justified) quotation. Start the quote on its own line, indent the entire quote a half-inch from the left margin, and cite the source (Surname, year, p. #) in parentheses following the quote punctuation (Chapter 6, pp. 170-172).")
    End Sub

    ''' <summary>
    ''' Goes with Fewerthan40, while AfterPunctuation goes with Morethan40. For a short quote the
    ''' citation sits between the closing quotation mark and the period. For a block quote it
    ''' follows the final period.
    ''' </summary>
    Public Sub InsidePunctuation(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("For quotes less than 40 words the citation should appear after the quotation mark and before the punctuation (Chapter 6, p. 171).")
    End Sub

    Public Sub AfterPunctuation(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("For block quotes cite the source (Surname, year, p. #) in parentheses following the quote punctuation (Chapter 6, pp. 170-172).")
    End Sub

    ''' <summary>
    ''' The section numbers 6.06 to 6.09 inside the string are part of the feedback the student
    ''' reads. They have no effect on the code.
    ''' </summary>
    Public Sub QuoteChanges(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("All direct quotations must be quoted exactly as written in original source with the exception of changing the case of the first letter of the first word quoted to a capital letter (6.06 and 6.07). All other changes or omissions from the exact original source when quoting must be indicated (6.08). If there is a citation within the original material that you are quoting do not omit the citation from the quote (6.09) (Chapter 6, pp. 172-174).")
    End Sub

    ''' <summary>
    ''' The message is plain literal text. The single-quote example in it needs no escaping in VB.
    ''' </summary>
    Public Sub QuotationwithinaQuote(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Double quotation marks are used when something is quoted within a quote. The outer-most quotation is indicated by double quote marks and a quote within the quote is indicated by single quote marks (i.e. ' ') (Chapter 4, 4.08, p. 92).")
    End Sub

    ''' <summary>
    ''' Each heading method from here through NoNumbersandLetters follows the same two-call pattern.
    ''' Only the message text differs.
    ''' </summary>
    Public Sub TwoSubheadings(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Avoid the use of single subheadings in a section (Chapter 3, 3.02, p. 62).")
    End Sub

    Public Sub Missing(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Headings help guide the reader. A heading would go well here.")
    End Sub

    ''' <summary>
    ''' Only comments on the problem. No page break is inserted, so the layout of the paper stays as
    ''' it was.
    ''' </summary>
    Public Sub NewPage(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("This heading should start a new page. Insert a page break here.")
    End Sub

    Public Sub ClearHeadings(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use clear, concise, and compelling language for names of section headings.")
    End Sub

    Public Sub UseHeadings(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use section headings and subheadings to guide the reader.")
    End Sub

    Public Sub HeadingLevels(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use level of heading to communicate the relationship of passages to one another.")
    End Sub

    ''' <summary>
    ''' Level1 through Level5 differ by alignment, bold, italics and case as written in their
    ''' strings. Choose the method by the heading's depth: a heading nested three levels down takes
    ''' Level3.
    ''' </summary>
    Public Sub Level1(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Level 1 headings are centered, in bold print, and in 'Title Case' (Chapter 3, 3.03, pp. 62-63; see Table 3.1 and Figure 2.1).")
    End Sub

    Public Sub Level2(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Level 2 headings are flush left, in bold print, and in 'Title Case' (Chapter 3, 3.03, pp. 62-63; see Table 3.1. and Figure 2.1).")
    End Sub

    Public Sub Level3(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Level 3 headings are indented, in bold print, and in 'Sentence case' (Chapter 3, 3.03, pp. 62-63; see Table 3.1 and Figure 2.1). The first sentence of the paragraph starts on the same line as the heading.")
    End Sub

    Public Sub Level4(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Level 4 headings are indented, in bold print, italics, and in 'Sentence case' (Chapter 3, 3.03, pp. 62-63; see Table 3.1). The first sentence of the paragraph starts on the same line as the heading.")
    End Sub

    ''' <summary>
    ''' This is the only level message that says the heading is not bold. That is the one point
    ''' where Level5 differs from Level4.
    ''' </summary>
    Public Sub Level5(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Level 5 headings are indented, NOT BOLD, italics, and in 'Sentence case' (Chapter 3, 3.03, pp. 62-63; see Table 3.1). The first sentence of the paragraph starts on the same line as the heading.")
    End Sub

    Public Sub NoNumbersandLetters(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Headings should not be labeled with numbers or letters (Chapter 3, 3.03, pp. 62-63).")
    End Sub

    ''' <summary>
    ''' The formatting methods from here through LeftJustify only describe the rule in a comment.
    ''' None of them changes the paper's font, spacing, indentation or margins.
    ''' </summary>
    Public Sub TimesNewRoman(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The preferred font for APA papers is 12-pt Times New Roman (Chapter 8, 8.03, p. 228).")
    End Sub

    Public Sub Spacing(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Single spacing is required after commas, colons, semicolons, and periods when used for initials and in references. Two spaces should follow the end of all punctuation-ending sentences within the text (Chapter 4, 4.01, p. 87).")
    End Sub

    Public Sub DoubleSpace(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("All lines of the paper should be double-spaced. This includes the elimination of any extra spacing before or after the paragraph (Chapter 8, 8.03, p. 229).")
    End Sub

    Public Sub FormatParagraphs(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Paragraphs should be indented five to seven spaces (about 1/2 inch) except for abstracts, block quotations, titles and headings, table titles and notes, and figure captions (Chapter 8, 8.03, p. 229).")
    End Sub

    Public Sub Margins(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("APA style papers have one-inch margins (Chapter 8, 8.03, p. 228).")
    End Sub

    ''' <summary>
    ''' This message is the shortest in the group and has no chapter reference. It reads as a direct
    ''' instruction about the selected text.
    ''' </summary>
    Public Sub LeftJustify(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Left align in this text.")
    End Sub

    ''' <summary>
    ''' The lowercase-letter example '(a)' in the string is literal text. It is typed into the
    ''' comment exactly as written.
    ''' </summary>
    Public Sub ImproperSeriation(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Improper seriation. If a series of notes are to be inserted in a paper and are not ordinal then the series should be indicated by bullet points within the paper and not by numbers. A series can also be noted within a sentence through the use of a lowercase letter of the alphabet in parentheses, for example '(a)' (Chapter 3, 3.04, pp. 63-65).")
    End Sub

    ''' <summary>
    ''' The capitalization methods through TestsandMeasures each give one rule with its own section
    ''' reference. They are separate methods so each rule can have its own button.
    ''' </summary>
    Public Sub ProperNounsTradeNames(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Capitalization is required for major words in proper nouns and trade names (Chapter 4, 4.16 p. 102).")
    End Sub

    Public Sub TitlesandHeadings(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Capitalization is required in major words of titles and headings (Chapter 4, 4.15, p. 101).")
    End Sub

    Public Sub VariablesFactorsandEffects(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Capitalize the names of factors; also capitalize variables and effects when followed by multiplication signs (Chapter 4, 4.20, p. 104).")
    End Sub

    Public Sub TestsandMeasures(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Capitalize titles of tests/measurement tools (Chapter 4, 4.18, p. 103).")
    End Sub

    ''' <summary>
    ''' The italics methods through BookTitles overlap: a book title in running text fits both this
    ''' one and BookTitles. Either button adds a single comment with its own wording.
    ''' </summary>
    Public Sub TitlesinText(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Italics are necessary in the use of titles of books and periodicals within the text (Chapter 4, 4.21, pp. 104-105).")
    End Sub

    Public Sub SpecificWord(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Italics are necessary when referring to a specific word or slang within the text (Chapter 4, 4.21, p. 105).")
    End Sub

    Public Sub Periodicals(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Italics are necessary when referencing a periodical or a periodical volume number (Chapter 4, 4.21, p. 105).")
    End Sub

    Public Sub BookTitles(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Italics are necessary when referencing book titles (Chapter 4, 4.21, p. 104).")
    End Sub

    ''' <summary>
    ''' This string and ZeroTo100 use typographic single quotes (‘ ’) instead of the straight
    ''' apostrophes used elsewhere. The source file's encoding has to keep those characters, or the
    ''' comment will show different symbols.
    ''' </summary>
    Public Sub ZeroToNine(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Spell out all single-digit numbers from zero to nine (e.g., ‘two’ instead of ‘2’).")
    End Sub

    ''' <summary>
    ''' The period in this message comes before the parenthetical chapter reference. That differs
    ''' from the other messages, but it is just text and affects nothing else.
    ''' </summary>
    Public Sub TenorAbove(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When a number(s) is 10 or above in a paper, then the numeral(s) are typically expressed as a numeral (e.g., 10). (Chapter 4, 4.31, pp. 111-112)")
    End Sub

    ''' <summary>
    ''' For example, "20" in the paper would get this comment asking for "twenty", while "7" would
    ''' fit ZeroToNine. Which method applies depends only on the button the reviewer clicks. The
    ''' code does not look at the selected number.
    ''' </summary>
    Public Sub ZeroTo100(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Spell out whole numbers (e.g., ‘one or twenty’ instead of ‘1 or 20’) from zero to one hundred.")
    End Sub

    ''' <summary>
    ''' A number that starts a sentence gets this comment regardless of its size. For example, "10
    ''' subjects" at the start of a sentence is written "Ten".
    ''' </summary>
    Public Sub BeginningaSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The word format of a number (e.g., 'Ten' instead of '10') should be used with any numbers that begin a sentence or title/heading (Chapter 4, 4.32, p. 112).")
    End Sub

    ''' <summary>
    ''' Percentages and fractions are exceptions to the spelled-out rules. For example, 16% stays a
    ''' numeral even though 16 is under one hundred.
    ''' </summary>
    Public Sub MathematicalExpression(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When a number is cited in statistical/mathematical format as a percentage or a fraction, it should be expressed as a numeral (e.g., 16%) (Chapter 4, 4.31, pp. 111-112).")
    End Sub

    ''' <summary>
    ''' Another numeral exception: "10mg" keeps its digits because a unit follows. The comment is
    ''' attached to whatever range the reviewer selected, such as that measurement.
    ''' </summary>
    Public Sub MeasurementExpression(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When a number is stated directly before a unit of measurement it should be expressed as a numeral (e.g., 10mg) (Chapter 4, 4.31, pp. 111-112).")
    End Sub

End Class
