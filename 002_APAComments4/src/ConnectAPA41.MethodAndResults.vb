Imports Extensibility
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Interop.Word
Imports Microsoft.Office.Core
Imports System.Reflection
Imports System.Resources
Imports Microsoft.Win32
Imports CustomComments

Partial Public Class ConnectAPA41
    Implements Extensibility.IDTExtensibility2
    Implements Microsoft.Office.Core.IRibbonExtensibility
    Implements IComments


    '*****Comment Tabs ******************

#Region "Comments Tab - Comments"
    ''' <summary>
    ''' Office Ribbon Extensibility finds these handlers by name, so each one must stay Public, keep
    ''' its exact name and take a single IRibbonControl. Renaming a handler does not cause a compile
    ''' error; it only disconnects the button that names it.
    ''' </summary>
    Public Sub IntroCaseStudy(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Comments.Add anchors the note to the range of the current selection. Nothing checks for
        ' an existing comment, so clicking the same button twice attaches two identical comments.
        applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "Case studies contain information regarding studies conducted on individuals or a specific group. A case study may identify a lack of information in an important area or introduce an effective theory or application that solves a problem (Chapter 1, 1.05, p. 11).")
    End Sub

    ''' <summary>
    ''' Rule-based comments end with a parenthesized chapter, section and page in the form "(Chapter
    ''' n, n.nn, p. n)". New comments that cite a rule should follow the same form so the feedback
    ''' reads consistently.
    ''' </summary>
    Public Sub IntroTheoreticalStudy(ByVal control As Microsoft.Office.Core.IRibbonControl)

        ' Section numbers in these citations follow the order of a paper: 1.03 and 1.05 cover
        ' article types, 2.05 hypotheses, 2.06 method, 2.07 results, 2.08 discussion, and 2.12 and
        ' 2.13 footnotes and appendices. A new rule comment should sit beside the handlers of its
        ' own section.
        applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "Theoretical articles take published research and combine the information and conclusions to further an already existing theory or to develop a new theory (Chapter 1, 1.03, p. 10).")

    End Sub

    ''' <summary>
    ''' Praise comments carry no citation, unlike the rule-based ones around them.
    ''' </summary>
    Public Sub Opening(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Comments.Add returns the new Comment object, but every handler here drops it, so nothing
        ' in a handler can later set the comment's author, initials or text.
        applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "Really nice opening to your introduction!")
    End Sub


    ''' <summary>
    ''' Each handler depends on applicationObject already referring to the running Word Application.
    ''' If it is Nothing when a button is clicked, the Selection access throws
    ''' NullReferenceException and no comment is added.
    ''' </summary>
    Public Sub GoodOrganization(ByVal control As Microsoft.Office.Core.IRibbonControl)
         ' Selection.Range is read when the button is clicked, so the comment attaches to whatever
         ' the reviewer has selected at that moment.
         applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "Good organization of the literature.")
    End Sub


    ''' <summary>
    ''' Opening, GoodOrganization and this handler are the praise comments of the introduction
    ''' group; none of them has the chapter, section and page tail.
    ''' </summary>
    Public Sub GreatLiteratureReview(ByVal control As Microsoft.Office.Core.IRibbonControl)
         applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "Great literature review!")
    End Sub

    ''' <summary>
    ''' InadequateLiterature, Rationale, Location, MultipleHyotheses and Unclear all cite Chapter 2,
    ''' 2.05, p. 28. HypothesisThesisMissing and OperationallyDefineTerms in the same group have no
    ''' citation, so a page change for 2.05 means editing exactly those five strings.
    ''' </summary>
    Public Sub InadequateLiterature(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "The hypothesis should be logically derived based on the literature review. Your review and/or organization of the literature doesn't support this hypothesis adequately (Chapter 2, 2.05, p. 28).")
    End Sub


    ''' <summary>
    ''' Rationale asks for support behind each hypothesis separately, whereas InadequateLiterature
    ''' judges whether the review as a whole supports the hypothesis.
    ''' </summary>
    Public Sub Rationale(ByVal control As Microsoft.Office.Core.IRibbonControl)
         applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "Each hypothesis/research question should have clearly developed rationale in the literature review (Chapter 2, 2.05, p. 28).")
    End Sub

    ''' <summary>
    ''' Location concerns where the hypothesis sits in the introduction, not what it says. It can be
    ''' stacked with Unclear or Rationale on the same selection, and each click adds a separate
    ''' comment.
    ''' </summary>
    Public Sub Location(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "The hypothesis or thesis statement should be located towards the end of the introduction after the background information has been given in the beginning of the paper (Chapter 2, 2.05, p. 28).")

    End Sub

    ''' <summary>
    ''' The ribbon markup matches this name exactly as spelled, and the same holds for
    ''' PunctExclmationMark. Changing the spelling here alone disconnects the button.
    ''' </summary>
    Public Sub MultipleHyotheses(ByVal control As Microsoft.Office.Core.IRibbonControl)
         ' Its request for background and rationale for each hypothesis overlaps Rationale, and
         ' clicking both buttons puts two separate comments on the selection.
         applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "In the case of multiple hypotheses within one paper make sure background information and rationale are efficiently explained for each hypothesis (Chapter 2, 2.05, p. 28).")
    End Sub

    ''' <summary>
    ''' Reports an absence rather than a flaw and carries no section citation; the note anchors
    ''' wherever the reviewer places the selection, such as the spot where the statement was
    ''' expected.
    ''' </summary>
    Public Sub HypothesisThesisMissing(ByVal control As Microsoft.Office.Core.IRibbonControl)
         applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "The hypothesis or thesis statement is missing.")
    End Sub


    ''' <summary>
    ''' As a worked example of the citation form, "(Chapter 2, 2.05, p. 28)" reads as chapter 2,
    ''' section 2.05, page 28, the same values as the other hypothesis handlers.
    ''' </summary>
    Public Sub Unclear(ByVal control As Microsoft.Office.Core.IRibbonControl)
          applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "The hypothesis needs to be clearer and more concise (Chapter 2, 2.05, p. 28).")
    End Sub


    ''' <summary>
    ''' OperationallyDefineTerms sits in the hypothesis group but has no citation; if one is added,
    ''' it should follow the chapter, section and page form.
    ''' </summary>
    Public Sub OperationallyDefineTerms(ByVal control As Microsoft.Office.Core.IRibbonControl)
         applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "If a hypothesis or thesis statement contains words or concepts that would be considered operational definitions, these definitions need to be explained as well.")
    End Sub

    ''' <summary>
    ''' Citations can be chained, with a section reference followed by a figure page range, each in
    ''' its own parentheses.
    ''' </summary>
    Public Sub Organization(ByVal control As Microsoft.Office.Core.IRibbonControl)
         ' The citation pair is (Chapter 2, 2.06, p. 28) followed by (Figure 2.1 pp. 44-45), where
         ' "pp." with a hyphenated span marks a two-page range. Most method handlers reuse that
         ' figure span.
         applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "The method section should be split into several different subcategories with two different emphases: one emphasis describing participants and the other describing the procedure (Chapter 2, 2.06, p. 28) (Figure 2.1 pp. 44-45). It is common for it to be in in three main subsections including a) Participants, b) Instruments, and c) Procedure.")
    End Sub

    ''' <summary>
    ''' MethodIncludes lists four lettered items, a) through d), one more than the three subsections
    ''' named in Organization. Each click adds its own comment.
    ''' </summary>
    Public Sub MethodIncludes(ByVal control As Microsoft.Office.Core.IRibbonControl)
         applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "Subsections should cover a) experimental manipulations or interventions, b) sampling procedures/size, c) measurement approaches, and d) research design/procedure. The methodology should be stated with clarity so the study is understandable and repeatable (Chapter 2, 2.06, p. 28) (Figure 2.1 pp. 44-45).")

    End Sub

    ''' <summary>
    ''' Besides the section citation, Participants cites two figures in one parenthesis: Figure 2.1
    ''' at pp. 44-45 and Figure 2.2 at pp. 54-56, a three-page span.
    ''' </summary>
    Public Sub Participants(ByVal control As Microsoft.Office.Core.IRibbonControl)
         applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "Important characteristics of the participants or subjects are discussed thoroughly in the method section of the paper. Any important demographic characteristics of the participant population are thoroughly described because it is important to illustrate the representativeness of the sample (Chapter 2, Section 2.06, p. 29) (Figure 2.1 pp. 44-45 and Figure 2.2 pp. 54-56).")
    End Sub

    ''' <summary>
    ''' Recruiting, Reliability, Validity, ExampleItem and Appendix are the method prompts with no
    ''' citation.
    ''' </summary>
    Public Sub Recruiting(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "The process, requirements, and regulations used in recruiting participants should be clarified in this section.")
    End Sub

    ''' <summary>
    ''' The 2.06 citations step through pages in paper order. Organization and MethodIncludes cite
    ''' p. 28, Participants and SampleSizeandProcedure cite p. 29, and this handler and
    ''' ProcedureandResearchDesign cite p. 31.
    ''' </summary>
    Public Sub MeasurementsandInstruments(ByVal control As Microsoft.Office.Core.IRibbonControl)
         applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "Measurement approaches should be described in several ways. Thoroughly discuss any instruments used; if any particular instrument is used then also discuss the validity of the instrument. Discuss any other measurement approaches that might be used (Chapter 2, 2.06, p. 31) (Figure 2.1, pp. 44-45).")
    End Sub


    ''' <summary>
    ''' The text of Reliability and Validity refers to "this instrument", so it reads correctly only
    ''' when the selection is on a description of an instrument.
    ''' </summary>
    Public Sub Reliability(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "Historical reliability statistics should be included in your description of this instrument.")

    End Sub

    ''' <summary>
    ''' Validity asks in brief for what MeasurementsandInstruments requires in full, namely a
    ''' discussion of the instrument's validity.
    ''' </summary>
    Public Sub Validity(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "A brief rationale for the validity of this instrument should be included in this section.")
    End Sub

    ''' <summary>
    ''' ExampleItem and Appendix are one-sentence requests with no citation.
    ''' </summary>
    Public Sub ExampleItem(ByVal control As Microsoft.Office.Core.IRibbonControl)
         applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "Include an example item for clarity.")
    End Sub

    ''' <summary>
    ''' Appendix asks for one instrument in an appendix, while the later Appendices handler gives
    ''' the general rule with 2.13, pp. 38-39. The ribbon binds by exact name, so a button pointed
    ''' at Appendices instead of Appendix shows the general text.
    ''' </summary>
    Public Sub Appendix(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "Include the complete instrument in an appendix.")
    End Sub


    ''' <summary>
    ''' Lists three lettered points, a) to c), and cites 2.06, p. 31 together with Figure 2.1, pp.
    ''' 44-45, like MeasurementsandInstruments.
    ''' </summary>
    Public Sub ProcedureandResearchDesign(ByVal control As Microsoft.Office.Core.IRibbonControl)
         applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "The method section should contain a description of the research design and give specific detail as to whether: a) the design was with or without intervention, b) multiple methods were used, and c) other descriptive details that allow the reader to clearly understand the specific methodology. (Chapter 2, 2.06, p. 31) (Figure 2.1, pp. 44-45).")
    End Sub


    ''' <summary>
    ''' Cites 2.06, p. 29, the same page as Participants, but only Figure 2.1 instead of Figures 2.1
    ''' and 2.2.
    ''' </summary>
    Public Sub SampleSizeandProcedure(ByVal control As Microsoft.Office.Core.IRibbonControl)
         applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "Sampling procedures must be systematic and size must be appropriate to represent the intended population. Fully describe the locations and times that data were gathered, the percentages of the population that are represented in the sample, and how the sampling procedure was determined (Chapter 2, 2.06, p. 29) (Figure 2.1, pp. 44-45).")
    End Sub


    ''' <summary>
    ''' WellWrittenMethod, GoodWorkParticipants, ThoroughInstrument and GoodProcedure are the
    ''' uncited method praise comments, each matched by topic with a rule-based method handler
    ''' above.
    ''' </summary>
    Public Sub WellWrittenMethod(ByVal control As Microsoft.Office.Core.IRibbonControl)
         applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "Well written Method section.")
    End Sub

    Public Sub GoodWorkParticipants(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "Good work on the participants section.")
    End Sub

    Public Sub ThoroughInstrument(ByVal control As Microsoft.Office.Core.IRibbonControl)
         applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "Thorough instrument description. Nice work!")
    End Sub

    ''' <summary>
    ''' Comment text goes straight to Comments.Add with no formatting step, so an edit to a literal
    ''' appears exactly in each new comment, while comments already in documents keep the old
    ''' wording.
    ''' </summary>
    Public Sub GoodProcedure(ByVal control As Microsoft.Office.Core.IRibbonControl)
         applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "Your procedure did an excellent job or telling the reader exactly what you plan to do. Good work!")
    End Sub

    ''' <summary>
    ''' Results1, AllFindings, SingleDataPoints and NoImplications cite 2.07, p. 32;
    ''' HypothesisStatement in this group has no citation.
    ''' </summary>
    Public Sub Results1(ByVal control As Microsoft.Office.Core.IRibbonControl)
         applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "The results portion of the paper should explain and report the findings of the research (Chapter 2, 2.07, p. 32).")
    End Sub

    ''' <summary>
    ''' AllFindings asks for both supporting and inconsistent findings, and NoImplications moves
    ''' their interpretation out of the results section.
    ''' </summary>
    Public Sub AllFindings(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "Findings that support and those that are inconsistent with the hypothesis both should be included (Chapter 2, 2.07, p. 32).")
    End Sub


    ''' <summary>
    ''' HypothesisStatement shares its subject with the 2.05 handlers but belongs to the results
    ''' group, so its text speaks of the results section.
    ''' </summary>
    Public Sub HypothesisStatement(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "Each Hypothesis and research question should be addressed in the results section.")

    End Sub

    ''' <summary>
    ''' SingleDataPoints names two exceptions, case studies and exemplars. The case-study exception
    ''' matches the article type that IntroCaseStudy describes under section 1.05.
    ''' </summary>
    Public Sub SingleDataPoints(ByVal control As Microsoft.Office.Core.IRibbonControl)
         applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "Do not discuss individual scores unless using the case study method or to use as an exemplar (Chapter 2, 2.07, p. 32).")
    End Sub

    ''' <summary>
    ''' NoImplications sends inferences to the discussion, where Implications (2.08, p. 35) asks for
    ''' them, so the two comments give matching advice on one paper.
    ''' </summary>
    Public Sub NoImplications(ByVal control As Microsoft.Office.Core.IRibbonControl)
         applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "Inferences about the data and what it implies should not be included in the results section but in the discussion section of the paper (Chapter 2, 2.07, p. 32).")
    End Sub


    ''' <summary>
    ''' Pages differ within 2.08: Discussion1 spans pp. 35-36, Implications and PotentialIssues cite
    ''' p. 35, and Closing cites p. 36.
    ''' </summary>
    Public Sub Discussion1(ByVal control As Microsoft.Office.Core.IRibbonControl)
       applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "The discussion section should primarily refer to the results and whether the data confirm or negates the original hypotheses and the implications of the results (Chapter 2, 2.08, pp. 35-36).")

    End Sub

    Public Sub Implications(ByVal control As Microsoft.Office.Core.IRibbonControl)
         applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "The researcher should discuss the inferences, consequences, and application for the results (Chapter 2, 2.08, p. 35).")
    End Sub

    ''' <summary>
    ''' PotentialIssues groups biases, imperfections, extraneous variables, limitations and validity
    ''' in one comment. Splitting it would take a new Sub and a new ribbon button, since each button
    ''' maps to one Sub by name.
    ''' </summary>
    Public Sub PotentialIssues(ByVal control As Microsoft.Office.Core.IRibbonControl)
         applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "A discussion of potential biases, research imperfections, extraneous variables, limitations, and internal/external validity of findings is appropriate here (Chapter 2, 2.08, p. 35).")
    End Sub

    ''' <summary>
    ''' Closing cites p. 36, the last page of the pp. 35-36 span in Discussion1.
    ''' </summary>
    Public Sub Closing(ByVal control As Microsoft.Office.Core.IRibbonControl)
         applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "The discussion section should end with a concise conclusion revealing the importance of the study (Chapter 2, 2.08, p. 36).")

    End Sub

    ''' <summary>
    ''' Footnotes and Appendices cite sections 2.12 and 2.13 and cite Figure 2.1 at single pages, p.
    ''' 51 and p. 52, instead of the pp. 44-45 span used in the method group.
    ''' </summary>
    Public Sub Footnotes(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "Footnotes are used to strengthen the text and should not be overly elaborate or express any unnecessary information. A footnote should relay one simple thought not several complex thoughts. When a footnote is numbered it is typically relaying information about sources within the text (Chapter 2, 2.12, pp. 37-38) (Figure 2.1 p. 51).")
    End Sub

    ''' <summary>
    ''' Appendices cites pp. 38-39, a two-page span, for the general appendix rule that Appendix
    ''' applies to a single instrument.
    ''' </summary>
    Public Sub Appendices(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "Include supplemental materials in appendices. Appendices might include brief information that is easily printed, a discussion of any complicated tools used, and any article lists that were not previously mentioned but bear source data for the paper (Chapter 2, 2.13, pp. 38-39) (Figure 2.1, p. 52).")

    End Sub

    'Punctuation:

    Public Sub PunctPeriods(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Punctuation comments describe general usage and carry no manual citation. Several of
        ' them contain typographic characters that must survive in the source file exactly as
        ' written.
        applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "Periods ( . ) are most frequently used to end declarative sentences. They are also used in many abbreviations (e.g., Ph.D., Dr., Mrs.) and when noting initials in a name, such as D. B. Cooper.")
    End Sub


    ''' <summary>
    ''' The example list "milk, bread, and butter" keeps the comma before "and", matching the
    ''' three-or-more rule the text states.
    ''' </summary>
    Public Sub PunctCommas(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "When presenting lists of three or more items, be sure to separate each item with a comma (e.g., milk, bread, and butter). Commas may also be used to assist the reader in making sense of long passages or compound sentences by indicating opportunities for brief pauses.")
    End Sub


    ''' <summary>
    ''' The mark appears inside spaced parentheses, "( ! )", so the character stands apart from the
    ''' sentence punctuation around it, as in most other Punct handlers.
    ''' </summary>
    Public Sub PunctExclmationMark(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "Use an exclamation point ( ! ) to convey emphasis of a particular point or an outburst/outcry in dialogue, but use it sparingly to avoid undermining the strength of your text. This mark should appear within quotes, brackets, and parentheses only when it is part of the original text.")
    End Sub

    ''' <summary>
    ''' Colons and semicolons have separate handlers, and each one adds only its own mark's rule.
    ''' </summary>
    Public Sub PunctColons(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "Add a colon ( : ) after a key phrase/clause in order to add subsequent text that emphasizes or elaborates upon the meaning of the key phrase/clause.")

    End Sub

    Public Sub PunctSemicolons(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "A semicolon ( ; ) should be used to separate independent clauses within a sentence.")
    End Sub


    ''' <summary>
    ''' The quotation mark in this string is a non-ASCII typographic character. The source file must
    ''' be saved in an encoding that keeps it, or Word will display a different character in the
    ''' comment.
    ''' </summary>
    Public Sub PunctSingleQuote(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "Single quotation marks ( ‘ ) can be used within double quotation marks to denote text that was originally contained within double quotes in the original passage or source material.")
    End Sub

    ''' <summary>
    ''' The mark shown in this literal is also a non-ASCII character, so the encoding rule stated
    ''' for PunctSingleQuote applies here too.
    ''' </summary>
    Public Sub PunctDoubleQuote(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "Double quotation marks ( ″ ) are used at the beginning and ending of a (non-block) direct quotation. They can also be used to convey the ironic or slang nature of a word or phrase or to identify article or chapter titles within text.")

    End Sub

    ''' <summary>
    ''' The apostrophes in the examples are typographic characters rather than ASCII quotes, so the
    ''' same encoding rule applies.
    ''' </summary>
    Public Sub PunctApostrophe(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "An apostrophe ( ‘ ) can be used to indicate the possessive form of nouns and to indicate the omission of letters in a contraction. To make a singular noun possessive, add an apostrophe followed by an S (e.g., the cat’s toy). To make a plural noun possessive, add an S followed by an apostrophe (e.g., the teachers’ salaries). An apostrophe is never used to make a singular word plural. An apostrophe can also be used to create contractions (e.g., can’t, won’t, shouldn’t).")

    End Sub

    ''' <summary>
    ''' The example "(e.g., (a) Apples, ...)" nests parentheses inside parentheses; VB treats them
    ''' as plain characters inside the literal.
    ''' </summary>
    Public Sub PunctParentheses(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "Parentheses ( ) are most often used to identify independent elements within a sentence or paragraph, such as reference citations (See Table 12). They are also used to denote items appearing in a series (e.g., (a) Apples, (b) Pears, (c) Oranges), and to enclose certain numerical or statistical data, such as formulas, equations, and statistical information.")

    End Sub


    ''' <summary>
    ''' PunctBrackets covers brackets placed inside parentheses, which complements the parenthesis
    ''' uses described by PunctParentheses.
    ''' </summary>
    Public Sub PunctBrackets(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "Brackets ( [ ] ) are used highlight changes to quotations added by someone other than the author of the source material. Brackets can also be used to insert parenthetical material within text already enclosed within parentheses, or to denote certain types of statistical data, such as confidence intervals.")

    End Sub

    ''' <summary>
    ''' PunctHyphen is the only dash handler whose mark is a plain ASCII character.
    ''' </summary>
    Public Sub PunctHyphen(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "Use a hyphen ( - ) when creating compound terms from more than one word.")

    End Sub

    ''' <summary>
    ''' The en dash here and the em dash in PunctEmDash are separate characters from the hyphen in
    ''' PunctHyphen. Each explanation only makes sense if its character survives unchanged.
    ''' </summary>
    Public Sub PunctEnDash(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "Use an en dash ( – ) to join words of similar weight in a compound adjective, such as heart–lung transplant or blackberry–rhubarb pie.")
    End Sub

    ''' <summary>
    ''' The no-spaces rule applies to the dash in the reader's writing; the spaced "( — )" only
    ''' displays the character, as in the other Punct handlers.
    ''' </summary>
    Public Sub PunctEmDash(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "Use an em dash ( — ) to add text to a sentence that supplements or diverges from the main clause. No spaces should appear to either side of the em dash.")
    End Sub

    'Grammar & Style

    Public Sub FirstPerson(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Grammar and style comments are short directives with no citation.
        applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "Avoid using first person in formal writing.")
    End Sub

    ''' <summary>
    ''' FirstPerson, SecondPerson and ThirdPerson form a set by grammatical person, and EditorialWe
    ''' narrows the first-person rule to the case of coauthors.
    ''' </summary>
    Public Sub SecondPerson(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "Avoid using second person in formal writing.")
    End Sub

    ''' <summary>
    ''' ThirdPerson forbids referring to oneself in the third person, not third person in general,
    ''' unlike the "avoid" wording of the two handlers before it.
    ''' </summary>
    Public Sub ThirdPerson(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "Do not refer to yourself in the third person.")

    End Sub

    ''' <summary>
    ''' EditorialWe allows "we" only for the writer and coauthors, an exception to the general rule
    ''' in FirstPerson; both can be added to the same selection.
    ''' </summary>
    Public Sub EditorialWe(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' A VB string literal can hold single quotes as they are. A double quote inside the
        ' literal would have to be written twice ("").
        applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "Use 'we' only when referring to yourself and your coauthors.")
    End Sub

    Public Sub Anthropomorphism(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "Expression of human qualities should not be used when referring to animals or things.")
    End Sub

    ''' <summary>
    ''' Contractions discourages in formal writing a use that PunctApostrophe describes, so the
    ''' choice between them depends on whether the writing is formal.
    ''' </summary>
    Public Sub Contractions(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "Avoid using contractions in formal writing.")
    End Sub

    ''' <summary>
    ''' PronounAmbiguity puts its exception, "unless there is no room for ambiguity", inside its
    ''' single sentence.
    ''' </summary>
    Public Sub PronounAmbiguity(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "Do not use a pronoun to represent the ideas in a clause, sentence, or passage, unless there is no room for ambiguity.")
    End Sub


    ''' <summary>
    ''' WeakLanguage is the last handler in the region. Handlers added after #End Region still work,
    ''' because a region only affects folding in the editor.
    ''' </summary>
    Public Sub WeakLanguage(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add( _
           applicationObject.Selection.Range, _
            "The language in this passage is too weak. Do not use qualifying language (e.g., seems or tends) when definitive language is appropriate.")
    End Sub

#End Region


End Class
