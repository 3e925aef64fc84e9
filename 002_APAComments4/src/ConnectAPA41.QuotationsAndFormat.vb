' Adds fixed reviewer remarks on APA style to a Word document. Each handler takes the
' IRibbonControl that an Office ribbon button callback receives, and anchors one hard-coded
' message as a Word comment to whatever the user has selected. Every handler runs the same single
' step: it reads the shared applicationObject's Selection, takes its Range, and passes that range
' with the message to Selection.Comments.Add. No handler keeps state, inspects the selection or
' calls another, so they can run in any order and any number of times. The class is partial, and
' its Implements clauses bind each handler to an IComments member.
Option Strict Off
Option Explicit On

Imports CustomComments
Imports Extensibility
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop
Imports System.Runtime.InteropServices

Partial Public Class ConnectAPA41
    Implements IComments
    Implements IDTExtensibility2
    Implements IRibbonExtensibility

    ' COMMENTS: Uses the Word Comment Object Model store the given message in a comment
    ' and attach it to the current selection in the document.
    Sub Required(ByVal control As IRibbonControl) Implements IComments.Required
        ' Passing Selection.Range as the anchor makes the comment cover exactly the span the user
        ' highlighted. Only the message literal differs between handlers, so changing the advice
        ' means editing only that string.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "When quoting another work within the paper include author, year, and page citation or paragraph number.")

    End Sub

    ''' <summary>
    ''' The Implements clause binds this Sub to IComments.PageNumberMissing, not its name. Renaming
    ''' the Sub is harmless, but renaming or removing the interface member stops this line from
    ''' compiling.
    ''' </summary>
    Sub PageNumberMissing(ByVal control As IRibbonControl) Implements IComments.PageNumberMissing
        ' Nothing checks for a comment already on the range. Pressing the button twice on the same
        ' selection adds two identical comments.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "Page number is missing.")

    End Sub
    ''' <summary>
    ''' Go by the message when reusing this handler: it reports only a missing author.
    ''' </summary>
    Sub AuthorQuotes(ByVal control As IRibbonControl) Implements IComments.AuthorQuotes
        ' The message is a complete sentence with its own period, so Word shows it as-is with no
        ' prefix added here.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "Author is missing.")

    End Sub

    ''' <summary>
    ''' Keep the single IRibbonControl parameter, because ribbon button callbacks are invoked with
    ''' that signature.
    ''' </summary>
    Sub PageParagraphUnavailable(ByVal control As IRibbonControl) Implements IComments.PageParagraphUnavailable
        ' The example citation uses single quotes. A double quote inside a VB string literal must
        ' be written doubled (""), otherwise the literal ends early and the line fails to compile.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "In the instance that you are using an online source(s) that does not provide page or paragraph numbers then the heading in quotes followed by the paragraph number should be included after the author and year (e.g., '(Atwood, 2009, 'This is the Heading,' para. 3).')(Chapter 6, 6.05, p. 172).")

    End Sub

#Region "Quotations"
    ''' <summary>
    ''' Pairs with Morethan40 around a 40-word boundary. A 39-word quote gets this inline-quote
    ''' advice, and a 40-word quote gets Morethan40's block-quote advice.
    ''' </summary>
    Sub Fewerthan40(ByVal control As IRibbonControl) Implements IComments.Fewerthan40
        ' The text says "fewer than 40", so exactly 40 words falls outside this message.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "A quote fewer than 40 words should be implemented into the text with double quotation marks (Chapter 6, p. 171).")

    End Sub

    ''' <summary>
    ''' Covers the upper side of the 40-word split, starting at 40 itself ("40 or more").
    ''' </summary>
    Sub Morethan40(ByVal control As IRibbonControl) Implements IComments.Morethan40
        ' The " _" after the range argument continues the statement onto the next line. The space
        ' before the underscore is required, and the message must stay one literal so Word gets a
        ' single comment body.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "A quote that contains 40 or more words should be displayed as a block (left justified) quotation. Start the quote on its own line, indent the entire quote a half-inch from the left margin, and cite the source (Surname, year, p. #) in parentheses following the quote punctuation (Chapter 6, pp. 170-172).")

    End Sub

    ''' <summary>
    ''' Gives the citation placement for the under-40 case that Fewerthan40 names.
    ''' </summary>
    Sub InsidePunctuation(ByVal control As IRibbonControl) Implements IComments.InsidePunctuation
        ' The rule here is quotation mark, then citation, then punctuation. AfterPunctuation gives
        ' the reverse order for block quotes.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "For quotes less than 40 words the citation should appear after the quotation mark and before the punctuation (Chapter 6, p. 171).")

    End Sub

    ''' <summary>
    ''' Gives the block-quote counterpart of InsidePunctuation: the citation comes after the closing
    ''' punctuation.
    ''' </summary>
    Sub AfterPunctuation(ByVal control As IRibbonControl) Implements IComments.AfterPunctuation
        ' Reuses the "(Surname, year, p. #)" pattern from Morethan40's text, so change both if
        ' that pattern changes.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "For block quotes cite the source (Surname, year, p. #) in parentheses following the quote punctuation (Chapter 6, pp. 170-172).")

    End Sub

    ''' <summary>
    ''' Packs three separate rules into one comment, each tagged with its own section number.
    ''' </summary>
    Sub QuoteChanges(ByVal control As IRibbonControl) Implements IComments.QuoteChanges
        ' Because this is one literal, Word shows all three rules together even if the selection
        ' concerns only one of them.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "All direct quotations must be quoted exactly as written in original source with the exception of changing the case of the first letter of the first word quoted to a capital letter (6.06 and 6.07). All other changes or omissions from the exact original source when quoting must be indicated (6.08). If there is a citation within the original material that you are quoting do not omit the citation from the quote (6.09) (Chapter 6, pp. 172-174).")

    End Sub

    ''' <summary>
    ''' The message speaks of double and single quote marks, yet its own example uses only single
    ''' quotes. This keeps the literal free of doubled "" escapes.
    ''' </summary>
    Sub QuotationwithinaQuote(ByVal control As IRibbonControl) Implements IComments.QuotationwithinaQuote
        ' The message is added unchanged, so any wording correction goes straight into this
        ' string.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "Double quotation marks are used when something is quoted within a quote. The outer-most quotation is indicated by double quote marks and a quote within the quote is indicated by single quote marks (i.e. ' ') (Chapter 4, 4.08, p. 92).")

    End Sub
#End Region

#Region "Headings"
    ''' <summary>
    ''' The text warns against single subheadings in a section.
    ''' </summary>
    Sub TwoSubheadings(ByVal control As IRibbonControl) Implements IComments.TwoSubheadings
        ' This handler shares the Headings region's pattern: one fixed sentence anchored to the
        ' current selection.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "Avoid the use of single subheadings in a section (Chapter 3, 3.02, p. 62).")

    End Sub
    ''' <summary>
    ''' Uses the short advisory wording of the Headings group and cites no chapter, unlike Level1
    ''' through Level5.
    ''' </summary>
    Sub Missing(ByVal control As IRibbonControl) Implements IComments.Missing
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "Headings help guide the reader. A heading would go well here.")

    End Sub
    ''' <summary>
    ''' Asks the writer to insert a page break. The handler only comments and changes none of the
    ''' document text.
    ''' </summary>
    Sub NewPage(ByVal control As IRibbonControl) Implements IComments.NewPage
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
                 "This heading should start a new page. Insert a page break here.")

    End Sub
    ''' <summary>
    ''' Gives general advice, with no chapter citation.
    ''' </summary>
    Sub ClearHeadings(ByVal control As IRibbonControl) Implements IComments.ClearHeadings
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "Use clear, concise, and compelling language for names of section headings.")

    End Sub
    ''' <summary>
    ''' Follows the same pattern as ClearHeadings and HeadingLevels: one plain sentence with no
    ''' citation.
    ''' </summary>
    Sub UseHeadings(ByVal control As IRibbonControl) Implements IComments.UseHeadings
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "Use section headings and subheadings to guide the reader.")

    End Sub
    ''' <summary>
    ''' Covers the relationship between heading levels. The per-level formatting follows in Level1
    ''' through Level5.
    ''' </summary>
    Sub HeadingLevels(ByVal control As IRibbonControl) Implements IComments.HeadingLevels
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "Use level of heading to communicate the relationship of passages to one another.")

    End Sub
    ''' <summary>
    ''' Level1 through Level5 form a set, one handler per heading level, that differs only in its
    ''' message.
    ''' </summary>
    Sub Level1(ByVal control As IRibbonControl) Implements IComments.Level1
        ' Level 1 is the only level described as centered, and Level 2 the only one flush left.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "Level 1 headings are centered, in bold print, and in 'Title Case' (Chapter 3, 3.03, pp. 62-63; see Table 3.1 and Figure 2.1).")

    End Sub
    ''' <summary>
    ''' The message matches Level1's except for alignment, and it keeps the same table and figure
    ''' reference.
    ''' </summary>
    Sub Level2(ByVal control As IRibbonControl) Implements IComments.Level2
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "Level 2 headings are flush left, in bold print, and in 'Title Case' (Chapter 3, 3.03, pp. 62-63; see Table 3.1. and Figure 2.1).")

    End Sub
    ''' <summary>
    ''' Levels 3 to 5 add the run-in rule that the paragraph starts on the heading's line.
    ''' </summary>
    Sub Level3(ByVal control As IRibbonControl) Implements IComments.Level3
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "Level 3 headings are indented, in bold print, and in 'Sentence case' (Chapter 3, 3.03, pp. 62-63; see Table 3.1 and Figure 2.1). The first sentence of the paragraph starts on the same line as the heading.")

    End Sub
    ''' <summary>
    ''' Adds italics to Level3's style. It cites only Table 3.1, with no figure.
    ''' </summary>
    Sub Level4(ByVal control As IRibbonControl) Implements IComments.Level4
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "Level 4 headings are indented, in bold print, italics, and in 'Sentence case' (Chapter 3, 3.03, pp. 62-63; see Table 3.1). The first sentence of the paragraph starts on the same line as the heading.")

    End Sub
    ''' <summary>
    ''' Level 5 is the only level described as not bold; the capital letters in the literal are
    ''' there for emphasis.
    ''' </summary>
    Sub Level5(ByVal control As IRibbonControl) Implements IComments.Level5
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "Level 5 headings are indented, NOT BOLD, italics, and in 'Sentence case' (Chapter 3, 3.03, pp. 62-63; see Table 3.1). The first sentence of the paragraph starts on the same line as the heading.")

    End Sub
    ''' <summary>
    ''' Shares the section citation used by the Level handlers.
    ''' </summary>
    Sub NoNumbersandLetters(ByVal control As IRibbonControl) Implements IComments.NoNumbersandLetters
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "Headings should not be labeled with numbers or letters (Chapter 3, 3.03, pp. 62-63).")

    End Sub
#End Region


#Region "Formatting General"

#Region "Format Style and Alignment"
    ''' <summary>
    ''' Font rule: 12-pt Times New Roman.
    ''' </summary>
    Sub TimesNewRoman(ByVal control As IRibbonControl) Implements IComments.TimesNewRoman
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "The preferred font for APA papers is 12-pt Times New Roman (Chapter 8, 8.03, p. 228).")

    End Sub
    ''' <summary>
    ''' The message states two spacing rules: single spacing after inner punctuation, and two spaces
    ''' after a sentence-ending mark.
    ''' </summary>
    Sub Spacing(ByVal control As IRibbonControl) Implements IComments.Spacing
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "Single spacing is required after commas, colons, semicolons, and periods when used for initials and in references. Two spaces should follow the end of all punctuation-ending sentences within the text (Chapter 4, 4.01, p. 87).")

    End Sub
    ''' <summary>
    ''' Covers both line spacing and paragraph spacing before and after, in one comment.
    ''' </summary>
    Sub DoubleSpace(ByVal control As IRibbonControl) Implements IComments.DoubleSpace
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "All lines of the paper should be double-spaced. This includes the elimination of any extra spacing before or after the paragraph (Chapter 8, 8.03, p. 229).")

    End Sub
    ''' <summary>
    ''' Gives the indent in two forms, spaces and about half an inch, and lists the exceptions.
    ''' </summary>
    Sub FormatParagraphs(ByVal control As IRibbonControl) Implements IComments.FormatParagraphs
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "Paragraphs should be indented five to seven spaces (about 1/2 inch) except for abstracts, block quotations, titles and headings, table titles and notes, and figure captions (Chapter 8, 8.03, p. 229).")
    End Sub

    ''' <summary>
    ''' Margin rule: one inch on every side.
    ''' </summary>
    Sub Margins(ByVal control As IRibbonControl) Implements IComments.Margins
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "APA style papers have one-inch margins (Chapter 8, 8.03, p. 228).")

    End Sub

    ''' <summary>
    ''' Has the shortest message in the file and no citation.
    ''' </summary>
    Sub LeftJustify(ByVal control As IRibbonControl) Implements IComments.LeftJustify
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "Left align in this text.")

    End Sub
#End Region


#Region "Rules Numbers"

    ''' <summary>
    ''' The message suggests "(a)" style in-sentence seriation as an alternative to numbering.
    ''' </summary>
    Sub ImproperSeriation(ByVal control As IRibbonControl) Implements IComments.ImproperSeriation
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "Improper seriation. If a series of notes are to be inserted in a paper and are not ordinal then the series should be indicated by bullet points within the paper and not by numbers. A series can also be noted within a sentence through the use of a lowercase letter of the alphabet in parentheses, for example '(a)' (Chapter 3, 3.04, pp. 63-65).")
    End Sub

    ''' <summary>
    ''' This group gives the capitalization rules, each with its own section reference.
    ''' </summary>
    Sub ProperNounsTradeNames(ByVal control As IRibbonControl) Implements IComments.ProperNounsTradeNames
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "Capitalization is required for major words in proper nouns and trade names (Chapter 4, 4.16 p. 102).")

    End Sub
    ''' <summary>
    ''' Covers major words in titles and headings, which is separate from the Headings region's
    ''' heading-level advice.
    ''' </summary>
    Sub TitlesandHeadings(ByVal control As IRibbonControl) Implements IComments.TitlesandHeadings
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "Capitalization is required in major words of titles and headings (Chapter 4, 4.15, p. 101).")

    End Sub
    ''' <summary>
    ''' States a conditional rule: variables and effects are capitalized only when followed by
    ''' multiplication signs.
    ''' </summary>
    Sub VariablesFactorsandEffects(ByVal control As IRibbonControl) Implements IComments.VariablesFactorsandEffects
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "Capitalize the names of factors; also capitalize variables and effects when followed by multiplication signs (Chapter 4, 4.20, p. 104).")

    End Sub
    ''' <summary>
    ''' Covers tests and measurement tools.
    ''' </summary>
    Sub TestsandMeasures(ByVal control As IRibbonControl) Implements IComments.TestsandMeasures
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "Capitalize titles of tests/measurement tools (Chapter 4, 4.18, p. 103).")

    End Sub

#End Region


#Region "Formatting Italics"
    ''' <summary>
    ''' The italics handlers share one section. Their messages differ in scope: titles in text,
    ''' specific words, periodicals and book titles.
    ''' </summary>
    Sub TitlesinText(ByVal control As IRibbonControl) Implements IComments.TitlesinText
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "Italics are necessary in the use of titles of books and periodicals within the text (Chapter 4, 4.21, pp. 104-105).")

    End Sub
    ''' <summary>
    ''' Also covers slang, not just a specific word.
    ''' </summary>
    Sub SpecificWord(ByVal control As IRibbonControl) Implements IComments.SpecificWord
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "Italics are necessary when referring to a specific word or slang within the text (Chapter 4, 4.21, p. 105).")

    End Sub
    ''' <summary>
    ''' Includes periodical volume numbers as well as titles.
    ''' </summary>
    Sub Periodicals(ByVal control As IRibbonControl) Implements IComments.Periodicals
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "Italics are necessary when referencing a periodical or a periodical volume number (Chapter 4, 4.21, p. 105).")

    End Sub
    ''' <summary>
    ''' Overlaps TitlesinText, but it cites p. 104 only.
    ''' </summary>
    Sub BookTitles(ByVal control As IRibbonControl) Implements IComments.BookTitles
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "Italics are necessary when referencing book titles (Chapter 4, 4.21, p. 104).")

    End Sub
#End Region


#End Region


#Region "Numbers (101-117)"

#Region "Various Rules with Numbers"
    ''' <summary>
    ''' The ‘ ’ marks in this literal are typographic quote characters, not ASCII apostrophes. The
    ''' file's encoding must keep them intact, because they pass to Word unchanged.
    ''' </summary>
    Sub ZeroToNine(ByVal control As IRibbonControl) Implements IComments.ZeroToNine
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "Spell out all single-digit numbers from zero to nine (e.g., ‘two’ instead of ‘2’).")
    End Sub
    ''' <summary>
    ''' The "(e.g., 10)" example sits at the lower edge of the stated range, which is 10 and above.
    ''' </summary>
    Sub TenorAbove(ByVal control As IRibbonControl) Implements IComments.TenorAbove
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "When a number(s) is 10 or above in a paper, then the numeral(s) are typically expressed as a numeral (e.g., 10). (Chapter 4, 4.31, pp. 111-112)")
    End Sub

    ''' <summary>
    ''' Its range, zero to one hundred, differs from ZeroToNine's range of zero to nine. The two are
    ''' separate buttons, and nothing here reconciles them.
    ''' </summary>
    Sub ZeroTo100(ByVal control As IRibbonControl) Implements IComments.ZeroTo100
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "Spell out whole numbers (e.g., ‘one or twenty’ instead of ‘1 or 20’) from zero to one hundred.")
    End Sub
    ''' <summary>
    ''' Applies to numbers that start a sentence or a title/heading, whatever their size.
    ''' </summary>
    Sub BeginningaSentence(ByVal control As IRibbonControl) Implements IComments.BeginningaSentence
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "The word format of a number (e.g., 'Ten' instead of '10') should be used with any numbers that begin a sentence or title/heading (Chapter 4, 4.32, p. 112).")
    End Sub
    ''' <summary>
    ''' Example: 16% stays a numeral even though other handlers spell out small numbers.
    ''' </summary>
    Sub MathematicalExpression(ByVal control As IRibbonControl) Implements IComments.MathematicalExpression
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "When a number is cited in statistical/mathematical format as a percentage or a fraction, it should be expressed as a numeral (e.g., 16%) (Chapter 4, 4.31, pp. 111-112).")
    End Sub
    ''' <summary>
    ''' Example: in "10mg", the number directly before the unit stays a numeral.
    ''' </summary>
    Sub MeasurementExpression(ByVal control As IRibbonControl) Implements IComments.MeasurementExpression
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "When a number is stated directly before a unit of measurement it should be expressed as a numeral (e.g., 10mg) (Chapter 4, 4.31, pp. 111-112).")
    End Sub
    ''' <summary>
    ''' Covers time, date and age together, with the example "20 years".
    ''' </summary>
    Sub TimeDateandAge(ByVal control As IRibbonControl) Implements IComments.TimeDateandAge
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "When a number is expressed as a time, date, or age then it should be written as a numeral (e.g., 20 years) (Chapter 4, 4.31, pp. 111-112).")
    End Sub
    ''' <summary>
    ''' Its examples show both a numeral plural (50s) and a spelled plural (sixties).
    ''' </summary>
    Sub PluralNoApostrophe(ByVal control As IRibbonControl) Implements IComments.PluralNoApostrophe
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "Whenever numbers are written in plural form they should not contain an apostrophe (e.g., 50s, sixties) (Chapter 4, 4.38, p. 114).")
    End Sub
    ''' <summary>
    ''' States the comma rule as every three digits and lists the exceptions.
    ''' </summary>
    Sub CommaUse(ByVal control As IRibbonControl) Implements IComments.CommaUse
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "Commas should be inserted for every three digits in a number unless commas do not commonly break up the number, such as in the instance of page numbers, temperature, serial numbers, etc. (Chapter 4, 4.37, p. 114).")
    End Sub
    ''' <summary>
    ''' The message weighs two cases, established usage against seriation, and leaves the choice to
    ''' the writer.
    ''' </summary>
    Sub RomanNumerals(ByVal control As IRibbonControl) Implements IComments.RomanNumerals
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "If it is the norm to use Roman Numerals within a specific frame (e.g., Super Bowl), then it is best to not change to Arabic Numerals. If, however, it is an instance of seriation used throughout the paper, then Arabic Numerals are more commonly used (Chapter 4, 4.36, p. 114).")
    End Sub
    ''' <summary>
    ''' Example: a value below one, such as .5, would take the leading zero as 0.5.
    ''' </summary>
    Sub Decimals(ByVal control As IRibbonControl) Implements IComments.Decimals
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "Decimals should have a zero before the decimal point if the number is less than one (Chapter 4, 4.35, pp. 113-114).")
    End Sub
    ''' <summary>
    ''' Examples: common fractions and well-known numbered names are written as words.
    ''' </summary>
    Sub CommonandAcceptedNumbers(ByVal control As IRibbonControl) Implements IComments.CommonandAcceptedNumbers
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "When expressing common fractions and commonly recognized numbers write out the number as a word (e.g., one sixth, or Ten Commandments) (Chapter 4, 4.32, p. 112).")
    End Sub
    ''' <summary>
    ''' Pairs the examples "sixth grade" and "six grades" to show that the same treatment applies.
    ''' </summary>
    Sub OrdinalandCardinal(ByVal control As IRibbonControl) Implements IComments.OrdinalandCardinal
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "Ordinal numbers should be treated the same as cardinal numbers (e.g., ordinal - sixth grade, cardinal- six grades) (Chapter 4, 4.34, p. 113).")
    End Sub

#End Region

#End Region

#Region "Tables and Figures"

#Region "Tables"
    ' COMMENTS: Tables and figures and generally used within a paper to present an argument, 
    ' a data set, or a process in a way that is more efficient then explaining in 
    ' text that would lead to cluttered text.
    Sub DataDisplaysPurpose(ByVal control As IRibbonControl) Implements IComments.DataDisplaysPurpose
        ' The existing note above the Sub describes purpose. The added comment text goes further,
        ' naming organization, efficiency and visual relief.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "Data displays are important to organize the material and relay the information to the reader, are mathematically efficient, and can lighten up an overwhelming amount of text heavy information in a manuscript by providing visual stimulation.")
    End Sub
    ''' <summary>
    ''' Gives three design checks for a data display: organized, fulfilling a primary purpose, and
    ''' flexible.
    ''' </summary>
    Sub TablesEfficiency(ByVal control As IRibbonControl) Implements IComments.TablesEfficiency
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "To efficiently prepare a data display, make sure the design is organized, fulfills a primary purpose, and is flexible for use with different kinds of data.")
    End Sub
    ' COMMENTS: Tables and figures and generally used within a paper to present an argument, 
    ' a data set, or a process in a way that is more efficient then explaining in 
    ' text that would lead to cluttered text.
    Sub TablesOverUse(ByVal control As IRibbonControl) Implements IComments.TablesOverUse
        ' "Don’t" uses a typographic apostrophe, so keep the file encoding that preserves it.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "Don’t overuse graphs and tables within your paper because it will disrupt the flow and layout of the paper.")
    End Sub
    ''' <summary>
    ''' Its second sentence repeats TablesFiguresPermission's message word for word. A selection
    ''' commented with both buttons shows the permission rule twice, so edit the two literals
    ''' together.
    ''' </summary>
    Sub TablesFiguresNumbering(ByVal control As IRibbonControl) Implements IComments.TablesFiguresNumbering
        ' Tables and figures are numbered in the order they appear in the paper.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "Arabic numerals should be used to number tables and figures in the order that they appear. Any reproduced data tables, figures, or displays must first have written permission from the copyright holder and then must cite proper credit within the table caption.")
    End Sub
    ''' <summary>
    ''' Carries only the permission sentence, so it can be used without the numbering rule.
    ''' </summary>
    Sub TablesFiguresPermission(ByVal control As IRibbonControl) Implements IComments.TablesFiguresPermission
        ' The message mentions only the table caption, even though it also covers figures.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "Any reproduced data tables, figures, or displays must first have written permission from the copyright holder and then must cite proper credit within the table caption.")
    End Sub
#End Region


#Region "Figures"
    ''' <summary>
    ''' The figure group begins here. It states that a figure must add to the text without repeating
    ''' it.
    ''' </summary>
    Sub FigureUse(ByVal control As IRibbonControl) Implements IComments.FigureUse
        ' Like the other handlers in the Tables and Figures region, it cites no chapter, unlike
        ' most earlier regions.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "A figure within the text of a paper should provide necessary information and add to, without repeating, what is already stated in the text.")
    End Sub
    ' COMMENTS: Tables and figures and generally used within a paper to present an argument, 
    ' a data set, or a process in a way that is more efficient then explaining in 
    ' text that would lead to cluttered text.
    Sub FigureDesign(ByVal control As IRibbonControl) Implements IComments.FigureDesign
        ' Distinguishes the legend, which sits inside the figure, from the caption, which sits
        ' below it.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "A figure should contain both a legend (discussion of icons within the figure) and a caption (discussion of figure outside of and below the figure).")
    End Sub
    ' COMMENTS: Tables and figures and generally used within a paper to present an argument, 
    ' a data set, or a process in a way that is more efficient then explaining in 
    ' text that would lead to cluttered text.
    Sub FigureStandALone(ByVal control As IRibbonControl) Implements IComments.FigureStandALone
        ' Joins two rules in one comment: a figure stands alone, and related figures use
        ' consistent space.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
          "Although discussed and referenced in the text, a figure should be able to stand alone without having read the text. Figures that are related and express similar priority in the text should be consistent in the amount of space that is used for each of them.")
    End Sub
#End Region
#End Region

End Class
