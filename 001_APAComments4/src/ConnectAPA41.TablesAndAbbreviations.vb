Imports Extensibility
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Word
Imports CustomComments
Partial Public Class ConnectAPA41

    Implements Extensibility.IDTExtensibility2, Microsoft.Office.Core.IRibbonExtensibility, CustomComments.IComments

    
    'code to deliver comments via a connected application hosted by MS Office
    Public Sub TimeDateandAge(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Comments.Add has to run before TypeText. Adding a comment from the selection's range
        ' moves the selection into the new comment, so TypeText writes the comment body. With the
        ' two calls swapped, the text would be typed over the student's selected text in the
        ' document instead. Every handler below relies on this same two-step order.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The message is one String split over several lines with " _" continuations and &. Each
        ' fragment ends with a space so that words do not run together where the pieces join.
        applicationObject.Selection.TypeText("When a number is expressed as a time, date, or age then it should be written as a numeral " _
        & "(e.g., 20 years) (Chapter 4, 4.31, pp. 111-112).")
    End Sub

    ''' <summary>
    ''' Each handler takes the IRibbonControl that Office passes to a ribbon callback but never
    ''' reads it, so one method serves exactly one button and always posts the same text. Office
    ''' looks callbacks up by method name and this one-parameter signature, so renaming a handler or
    ''' changing its parameters disconnects its button.
    ''' </summary>
    Public Sub PluralNoApostrophe(ByVal control As Microsoft.Office.Core.IRibbonControl)

        ' The anchor is whatever Range the selection covers when the button is clicked, so the
        ' reviewer's highlighted words are what the comment marks. The document body itself is not
        ' changed by this line.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' This text fits in a single literal, so there are no joins where a missing space could
        ' run words together. The example "50s" is what the rule asks for, and it is meant to
        ' appear exactly as written.
        applicationObject.Selection.TypeText("Whenever numbers are written in plural form they should not contain an apostrophe (e.g., 50s, sixties) (Chapter 4, 4.38, p. 114).")
    End Sub

    ''' <summary>
    ''' Posts the comma-grouping rule. A reviewer would use it on a long figure such as 12345, which
    ''' the rule wants written as 12,345, but not on a page number.
    ''' </summary>
    Public Sub CommaUse(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' All the fragments are String constants, so the joined message is built once rather than
        ' on each click. TypeText receives it as a single run with no line breaks, so the comment
        ' body is one paragraph.
        applicationObject.Selection.TypeText("Commas should be inserted for every three digits in a number unless commas do not commonly break up the number, such " _
        & "as in the instance of page numbers, temperature, serial numbers, etc. (Chapter 4, 4.37, p. 114).")
    End Sub

    ''' <summary>
    ''' Posts guidance on keeping Roman numerals in names where they are customary while numbering a
    ''' series with Arabic numerals.
    ''' </summary>
    Public Sub RomanNumerals(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Three fragments make up this message. Only the first two end with a space because the
        ' third closes the text, and any fragment added later must keep the same trailing-space
        ' pattern.
        applicationObject.Selection.TypeText("If it is the norm to use Roman Numerals within a specific frame (e.g., Super Bowl), then it is best to not change " _
        & "to Arabic Numerals. If, however, it is an instance of seriation used throughout the paper, then Arabic Numerals are " _
        & "more commonly used (Chapter 4, 4.36, p. 114).")
    End Sub

    ''' <summary>
    ''' Posts the leading-zero rule, meant for a value such as .45 that the rule wants written as
    ''' 0.45.
    ''' </summary>
    Public Sub Decimals(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The pointer here covers a page range ("pp. 113-114"). The other number texts use "p."
        ' for a single page, and a new text should choose between the two the same way.
        applicationObject.Selection.TypeText("Decimals should have a zero before the decimal point if the number is less than one " _
        & "(Chapter 4, 4.35, pp. 113-114).")
    End Sub

    ''' <summary>
    ''' Posts the rule that common fractions and familiar numbered names are written out in words
    ''' rather than digits.
    ''' </summary>
    Public Sub CommonandAcceptedNumbers(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The capital "T" in "Ten Commandments" sits at the very start of the second fragment. Any
        ' edit that merges or moves fragments must keep the space that ends the first one.
        applicationObject.Selection.TypeText("When expressing common fractions and commonly recognized numbers write out the number as a word (e.g., one sixth, or Ten " _
        & "Commandments) (Chapter 4, 4.32, p. 112).")
    End Sub

    ''' <summary>
    ''' Posts the rule that ordinal numbers follow the same words-or-numerals choice as cardinal
    ''' numbers.
    ''' </summary>
    Public Sub OrdinalandCardinal(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Ordinal numbers should be treated the same as cardinal numbers (e.g., ordinal - sixth grade, cardinal- six grades) " _
        & "(Chapter 4, 4.34, p. 113).")
    End Sub
    ''' <summary>
    ''' From here through PresentasTable the texts carry no chapter and page pointer, and the same
    ''' holds for HeadingFormat and RefReferenceMismatch. The number, abbreviation and reference
    ''' texts end with a "(Chapter n, section, p. x)" pointer; new texts that cite the manual should
    ''' follow that same form.
    ''' </summary>
    Public Sub DataDisplaysPurpose(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The whole message sits on one line without continuations. This is equivalent to the
        ' multi-fragment style, and long texts in this block use either form.
        applicationObject.Selection.TypeText("Data displays are important to organize the material and relay the information to the reader, are mathematically efficient, and can lighten up an overwhelming amount of text heavy information in a manuscript by providing visual stimulation.")
    End Sub
    ''' <summary>
    ''' Posts the three qualities a data display should have: organized, serving a primary purpose
    ''' and adaptable to different data.
    ''' </summary>
    Public Sub TablesEfficiency(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("To efficiently prepare a data display, make sure the design is organized, fulfills a primary purpose, and is flexible for use with different kinds of data.")
    End Sub
    ''' <summary>
    ''' Posts a caution that too many tables and graphs interrupt the paper's flow.
    ''' </summary>
    Public Sub TablesOverUse(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The apostrophe in "Don’t" is a typographic single quote, which is ordinary text inside a
        ' VB literal. Typographic double quotes are different, because VB treats them as quote
        ' characters, and they would end the literal.
        applicationObject.Selection.TypeText("Don’t overuse graphs and tables within your paper because it will disrupt the flow and layout of the paper.")
    End Sub
    ''' <summary>
    ''' Combines the numbering rule with the permission sentence, so a reviewer can post both points
    ''' in one comment instead of two.
    ''' </summary>
    Public Sub TablesFiguresNumbering(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The second sentence repeats the TablesFiguresPermission text word for word, so a change
        ' to that wording should be made in both places.
        applicationObject.Selection.TypeText("Arabic numerals should be used to number tables and figures in the order that they appear. Any reproduced data tables, figures, " & _
                                             "or displays must first have written permission from the copyright holder and then must cite proper credit within the table caption.")
    End Sub
    ''' <summary>
    ''' Posts the permission and credit sentence on its own, for a reproduced table or figure that
    ''' is already numbered correctly.
    ''' </summary>
    Public Sub TablesFiguresPermission(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Any reproduced data tables, figures, or displays must first have written permission from the copyright holder and then must cite proper credit within the table caption.")
    End Sub
    ''' <summary>
    ''' Posts the rule that a figure should add to the text rather than repeat it.
    ''' </summary>
    Public Sub FigureUse(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("A figure within the text of a paper should provide necessary information and add to, without repeating, what is already stated in the text.")
    End Sub
    ''' <summary>
    ''' Posts the legend-and-caption rule. The parenthetical notes in the text say where each part
    ''' sits relative to the figure.
    ''' </summary>
    Public Sub FigureDesign(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("A figure should contain both a legend (discussion of icons within the figure) and a caption (discussion of figure outside of and below the figure).")

    End Sub
    ''' <summary>
    ''' Joins the stand-alone advice with the consistent-space advice. Here the second fragment
    ''' begins with a space, unlike the fragments elsewhere, which end with one.
    ''' </summary>
    Public Sub FigureStandALone(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The second sentence is the Figureconsistency text, so keep the two identical when
        ' editing either one.
        applicationObject.Selection.TypeText("Although discussed and referenced in the text, a figure should be able to stand alone without having read the text." & _
                                             " Figures that are related and express similar priority in the text should be consistent in the amount of space that is used for each of them.")
    End Sub
    ''' <summary>
    ''' Posts the consistent-space sentence alone, for related figures that are drawn at very
    ''' different sizes.
    ''' </summary>
    Public Sub Figureconsistency(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Figures that are related and express similar priority in the text should be consistent in the amount of space that is used for each of them.")
    End Sub
    ''' <summary>
    ''' Posts the broadest table comment: the text should point to the table's highlights without
    ''' repeating its content.
    ''' </summary>
    Public Sub TablesText(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The last two sentences are the TablesCombine and TablesFormat texts, so a change to
        ' either wording belongs in all three handlers.
        applicationObject.Selection.TypeText("Important highlights of tables should be mentioned in text and the reader should be directed to specific and important information. However, the table itself should not be a repeat of what " & _
                                             "the text has already explained. If two tables repeat the same data it is best to combine these tables into one. All tables should have the same format throughout the paper.")
    End Sub
    ''' <summary>
    ''' Posts only the combine-tables sentence that TablesText also carries.
    ''' </summary>
    Public Sub TablesCombine(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("If two tables repeat the same data it is best to combine these tables into one.")
    End Sub
    ''' <summary>
    ''' Posts only the uniform-format sentence that TablesText also ends with.
    ''' </summary>
    Public Sub TablesFormat(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("All tables should have the same format throughout the paper.")
    End Sub
    ''' <summary>
    ''' Posts guidance on keeping a table limited to what its purpose needs and on giving it a
    ''' rational layout.
    ''' </summary>
    Public Sub TableDesign(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The " & _" ending puts the operator before the continuation, while other handlers start
        ' the next line with &. The two layouts produce the same String.
        applicationObject.Selection.TypeText("The table should contain a limited amount of information and focus on only what is necessary and relevant to " & _
                                             "the primary purpose. A table should have a clear and intelligent design that is organized rationally.")
    End Sub
    ''' <summary>
    ''' Posts advice on wording table titles, balancing brevity against vagueness.
    ''' </summary>
    Public Sub TableTitles(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Table titles should be direct and concise with a balance between wordiness and vagueness.")
    End Sub
    ''' <summary>
    ''' Posts a reminder that column and row headings inside a table show how it is structured.
    ''' </summary>
    Public Sub TableHeadings(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Headings within the table provide clarity and establish how the format is structured.")
    End Sub
    ''' <summary>
    ''' Posts the rule that decimal places in a table should be consistent, for example not mixing
    ''' 2.5 with 3.75 in one column.
    ''' </summary>
    Public Sub TableDecimals(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Be consistent with decimal values within the table.")
    End Sub
    ''' <summary>
    ''' Posts a suggestion to split an overloaded display into several tables or graphs supported by
    ''' text.
    ''' </summary>
    Public Sub TooComplicated(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Both operands of + here are String literals, so it concatenates the same way as the &
        ' used elsewhere. If a non-String operand were ever joined this way, + could attempt
        ' numeric addition, so & is the safer operator for edits.
        applicationObject.Selection.TypeText("The way you are presenting this concept or data is too complicated or confusing for your readers. Consider " + _
                                            "separating your data/points into multiple tables or graphs and presenting in combination with text to increase clarity and readability.")
    End Sub
    ''' <summary>
    ''' PresentasText, PresentasGraph and PresentasTable send the same sentence except for the
    ''' format named. A change to the wording must therefore be made in all three so that they stay
    ''' parallel.
    ''' </summary>
    Public Sub PresentasText(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("By presenting this section as text, you may significantly increase its clarity or readability for your audience.")
    End Sub
    ''' <summary>
    ''' Suggests turning the marked passage into a graph.
    ''' </summary>
    Public Sub PresentasGraph(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("By presenting this section as a graph, you may significantly increase its clarity or readability for your audience.")
    End Sub
    ''' <summary>
    ''' Suggests turning the marked passage into a table.
    ''' </summary>
    Public Sub PresentasTable(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("By presenting this section as a table, you may significantly increase its clarity or readability for your audience.")
    End Sub
    ''' <summary>
    ''' Starts the abbreviation texts, which again end with the "(Chapter 4, section, p.)" pointer
    ''' that the table and figure texts above leave out.
    ''' </summary>
    Public Sub GeneralUse(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When using an unfamiliar abbreviation for the first time, write out the full word and follow it with the abbreviation " _
        & "in parentheses. Then use only the abbreviation in all successive contexts (Chapter 4, 4.23, p. 107).")
    End Sub

    ''' <summary>
    ''' Posts the rule that every abbreviation must be explained unless it appears as a word in the
    ''' dictionary.
    ''' </summary>
    Public Sub CommonAbbreviations(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Abbreviations must fully be explained with the exception of those that are found as words in the dictionary " _
        & "(Chapter 4, 4.24, pp. 107-108).")
    End Sub

    ''' <summary>
    ''' Posts the rule against starting a sentence with an abbreviation. Its example, "S-Adenosyl",
    ''' shows each hyphenated part capitalized.
    ''' </summary>
    Public Sub AbbBeginningaSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When beginning a sentence, always use the written form (as opposed to an abbreviated form) of a word. " _
        & "When writing out the written word of the abbreviation at the beginning of a sentence the first letter should be capitalized " _
        & "in every part of the replacing word (e.g., S-Adenosyl); (Chapter 4, 4.30, p. 111).")
    End Sub

    ''' <summary>
    ''' Posts the rule that Latin abbreviations are limited to parenthetical material and written
    ''' out in running text.
    ''' </summary>
    Public Sub LatinAbbreviations(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Latin abbreviations are acceptable for use within parenthetical notation in a paper, but in text, Latin abbreviations " _
        & "should not be used and should be effectively written out so as not to take away from the professional manner of " _
        & "the writing (Chapter 4, 4.26, p. 108).")
    End Sub

    ''' <summary>
    ''' Posts the plural-abbreviation rule: add a plain s and no apostrophe.
    ''' </summary>
    Public Sub AbbPlural(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When using the plural form of an abbreviation, do not use an apostrophe; only add an S (not in italics) to the " _
        & "end of the abbreviation (Chapter 4, 4.29, p. 110).")
    End Sub

    ''' <summary>
    ''' This is the shortest abbreviation text and fits on one line together with its pointer.
    ''' </summary>
    Public Sub OverUnderUse(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Avoid overuse or underuse of abbreviations (Chapter 4, 4.22, pp. 106-107).")
    End Sub

    ''' <summary>
    ''' Posts the rule that unit symbols may follow a numeral, while units without a number are
    ''' written out.
    ''' </summary>
    Public Sub ScientificUnitofMeasurement(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("If a scientific unit of measurement is used following a numerical value, then abbreviations and symbols can be used; " _
        & "otherwise the units of measurements should be written out (Chapter 4, 4.27, pp. 108-109).")
    End Sub

    ''' <summary>
    ''' Posts the advice to spell out an abbreviation at first use even when some journals already
    ''' recognize it.
    ''' </summary>
    Public Sub CommonJournalAbbreviations(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The best rule of thumb is to assume that the reader is not familiar with the abbreviation and to write the word out " _
        & "the first time it appears, regardless of what scientific journal recognizes it (Chapter 4, 4.25, p. 108).")
    End Sub

    ''' <summary>
    ''' Starts the reference-page texts, which point to Chapter 2 or Chapters 6 and 7 rather than
    ''' Chapter 4.
    ''' </summary>
    Public Sub RefNewPage(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The reference page should start on a separate page (Chapter 2, 2.11, p. 37).")
    End Sub

    ''' <summary>
    ''' Posts the formatting rule for the reference heading. RefHeading separately covers the
    ''' heading's wording.
    ''' </summary>
    Public Sub HeadingFormat(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The reference page heading should be in non-bold regular font. It is not considered in the levels of headings for the paper.")
    End Sub


    ''' <summary>
    ''' Posts the wording rule for the heading, singular or plural depending on how many references
    ''' the list holds.
    ''' </summary>
    Public Sub RefHeading(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Single quotes inside a VB string literal are ordinary characters. A double quote would
        ' have to be written twice ("") to stay inside the literal.
        applicationObject.Selection.TypeText("The reference page heading should be either 'References' or 'Reference' (when there is only one) (Chapter 2, 2.11, p. 37).")

    End Sub

    ''' <summary>
    ''' Posts the hanging-indent rule for reference entries.
    ''' </summary>
    Public Sub HangingIndent(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The reference page should be in hanging indent format (Chapter 2, 2.11, p. 37).")
    End Sub

    ''' <summary>
    ''' This pointer gives a chapter and page but no section number, so "(Chapter n, section, p. x)"
    ''' is the usual form rather than one every text follows.
    ''' </summary>
    Public Sub RefDoubleSpace(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The reference page should be double-spaced (Chapter 6, p. 180).")
    End Sub

    ''' <summary>
    ''' Posts the comment for a reference with no matching in-text citation. It names incomplete
    ''' author lists as one possible cause.
    ''' </summary>
    Public Sub RefReferenceMismatch(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("This reference does not have a corresponding citation in your paper. This may be due to oversight or you may have " _
        & "not included all of the authors in the citation or reference listing.")
    End Sub

    ''' <summary>
    ''' Posts guidance that the reference list should support the research without being padded.
    ''' </summary>
    Public Sub RefReferenceDetails(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The references should be sufficient to back up the research but do not need to be tedious and unnecessarily lengthy " _
        & "(Chapter 2, 2.11, p. 37).")
    End Sub

    ''' <summary>
    ''' Posts a worked periodical reference followed by the order of its parts.
    ''' </summary>
    Public Sub ExPeriodical(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' TypeText inserts plain text, so the comment cannot show the italics it describes. The
        ' journal name and volume in the example appear unformatted, which is why the sentence
        ' spells out where italics belong.
        applicationObject.Selection.TypeText("An example of a typical reference of a periodical is as follows: Andrew, B. C. (2009). A study of child learning " _
        & "styles. Children Science Quarterly, 2(3), 120-142. The author surname and initials appear first followed by the " _
        & "year of publication in parentheses; the article title appears second; the journal name appears third in italics " _
        & "followed by volume number also in italics; the issue number follows in parentheses; and page numbers at the end " _
        & "(Chapter 6, 6.27-6.30, pp. 184-186).")
    End Sub

    ''' <summary>
    ''' Posts the book reference pattern with two sample entries, one by an author and one with an
    ''' editor marked "(Ed.)".
    ''' </summary>
    Public Sub ExBooks(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The nested parentheses in the samples have to balance inside the literal. Each sample
        ' ends in ".)" so that the entry's period stays inside the closing parenthesis.
        applicationObject.Selection.TypeText("All books should be referenced with author name and year first and title of the work in italics following surname and " _
        & "year (e.g., Smith, S. S. (2000). Child learning styles.). Location and publisher, 'Retrieved from' and a URL, or " _
        & "doi should follow the book title if applicable depending on availability. In the case of multiple editions replace " _
        & "the author name with the editor name and follow editor surname and initials with Ed. In parentheses (e.g., Samuel, " _
        & "S. S. (Ed.). (2003). Child learning styles.) (Chapter 7, 7.02, pp. 202-205).")
    End Sub

    ''' <summary>
    ''' Posts the report pattern, which follows the book format and adds a contract number in
    ''' parentheses after the title.
    ''' </summary>
    Public Sub ExReports(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("In general, technical and research reports should be formatted as a book containing; author surname " _
        & "and year, title of the work, assigned number, location and publisher (e.g., Smith, S. S. (2000). Child learning styles " _
        & "(Contract No. 325). Washington, DC: SelneTra Publishing Inc.) (Chapter 7, 7.03, pp. 205-206).")
    End Sub

    ''' <summary>
    ''' Posts the rule that conference proceedings take the book format or the periodical format,
    ''' depending on where they were published.
    ''' </summary>
    Public Sub ExMeetingsandSymposia(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Meetings and Symposia should be referenced in book or periodical format. If the proceedings are from a book then format " _
        & "the reference as a book, if the proceedings are part of a regular publication then it should be referenced in " _
        & "periodical format (Chapter 7, 7.04, pp. 206-207).")
    End Sub
End Class
