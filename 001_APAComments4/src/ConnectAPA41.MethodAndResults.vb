Imports Office = Microsoft.Office.Core
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Interop

Partial Public Class ConnectAPA41
    Implements Extensibility.IDTExtensibility2
    Implements Office.IRibbonExtensibility
    Implements CustomComments.IComments

#Region "Ribbon Callbacks"

    ''' <summary>
    ''' Ribbon callback that puts fixed advice into a Word comment on the current selection. It
    ''' first anchors a new comment to whatever the user has selected, then types the advice at the
    ''' selection that results. It never reads control, so its output does not depend on which
    ''' control raised it, and passing Nothing would not change it. It returns nothing to the
    ''' ribbon.
    ''' </summary>
    Public Sub IntorductionSTructure(ByVal control As Office.IRibbonControl)
		' Selection.Range is evaluated as the argument before Add runs. The comment is therefore
		' anchored to the user's selection as it stood when the button was clicked, not to
		' anything Add changes afterwards.
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		' TypeText goes through the same application object's live Selection, so the text lands
		' wherever Add left the selection. The two lines work as one unit, and neither produces
		' the intended comment without the other.
		applicationObject.Selection.TypeText("The structure and content of your paper must be indicated in your introduction.")
	End Sub

	''' <summary>
	''' Same anchor-then-type pair as the handler above with a different sentence. Only the literal
	''' differs, so rewording this advice means editing the string and nothing else.
	''' </summary>
	Public Sub IntroductionFramework(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		applicationObject.Selection.TypeText("The introduction should provide readers a framework for understanding the rest of the paper.")
	End Sub

	Public Sub IntrroductionTooLong(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		' The two pieces are joined with & into one string before TypeText receives it, and & adds
		' no separator. "...main points of the paper. " plus "This will help..." reads correctly
		' only because the first piece ends with a space.
		applicationObject.Selection.TypeText("The introduction is too long. Focus on the main points of the paper. " & _
															 "This will help guide readers through your paper.")
	End Sub


	''' <summary>
	''' Short and long variants of this advice are separate callbacks, one per button, rather than
	''' one method that branches on the control it receives.
	''' </summary>
	Public Sub IntrroductionTooShort(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		' Here the break falls mid-sentence, after "your ". Without that trailing space the joined
		' text would read "yourpaper", because the concatenation puts nothing between the pieces.
		applicationObject.Selection.TypeText("The introduction is too short. Be sure to include the main points of your " & _
																	 "paper in the introduction. This will help guide readers through your paper.")
	End Sub


	''' <summary>
	''' Four pieces joined by &amp; make one sentence. The " _" at each line end is the explicit
	''' continuation marker. Every piece except the last ends with a space so that words from
	''' adjacent pieces stay apart.
	''' </summary>
	Public Sub IntroMultipleExperiments(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		applicationObject.Selection.TypeText("A paper that discusses multiple experiments should reflect the same " & _
																	 "organized structure as a single-study research paper and should be split " & _
																	 "into two sections labeled Test or Experiment 1 and Test or Experiment 2 " & _
																	 "(Chapter 2, 2.09, p. 36).")
	End Sub

	''' <summary>
	''' The suggested paper order is fixed inside this literal. Changing the order or adding an item
	''' means editing the text here; no list or table elsewhere feeds it.
	''' </summary>
	Public Sub IntroExperimental(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		' The numbered list is plain text inside one string. Six pieces concatenate into a single
		' run of text, so items 1) through 9) appear inline, separated by semicolons, rather than
		' as Word list items.
		applicationObject.Selection.TypeText("The paper order for an experimental paper is as follows: " & _
																 "1) title page; 2) abstract (on a separate page); 3) " & _
																 "introduction; 4) method; 5) results; 6) discussion; 7) " & _
																 "reference(s) (on a separate page from the body of the paper); " & _
																 "8) footnotes (separate page); and 9) appendices (separate " & _
																 "page) (Chapter 2, Figure 2.1, p. 41-59).")
	End Sub

	Public Sub IntroLiteratureReview(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		applicationObject.Selection.TypeText("A literature review is a critique of published research. This review " & _
																 "should inform the reader of previous research conducted in the field " & _
																 "relevant to a particular topic. It should analyze and explain any room for " & _
																 "improvement in the methods, results, or conclusions that have been drawn " & _
																 "(Chapter 1, 1.02, p. 10).")
	End Sub

	''' <summary>
	''' The study-type handlers here map one button to one explanation. None of them inspects the
	''' document to decide which study type applies; that choice rests entirely on which button the
	''' user clicks.
	''' </summary>
	Public Sub IntroEmpiricalStudy(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		applicationObject.Selection.TypeText("Empirical studies consist only of primary research (research that is " & _
																 "actually conducted by the researcher). The Introduction should consist of " & _
																 "the research dilemma, preliminary background, and the intent and necessity " & _
																 "behind the research (Chapter 1, 1.01, p. 10).")
	End Sub

	Public Sub IntroCaseStudy(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		applicationObject.Selection.TypeText("Case studies contain information regarding studies conducted on individuals " & _
																 "or a specific group. A case study may identify a lack of information in an " & _
																 "important area or introduce an effective theory or application that solves " & _
																 "a problem (Chapter 1, 1.05, p. 11).")
	End Sub

	Public Sub IntroTheoreticalStudy(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		applicationObject.Selection.TypeText("Theoretical articles take published research and combine the information " & _
																 "and conclusions to further an already existing theory or to develop a new " & _
																 "theory (Chapter 1, 1.03, p. 10).")
	End Sub

	''' <summary>
	''' The praise handlers from here on pass a single short literal, so no concatenation is
	''' involved. They share the anchor-then-type sequence with the advice handlers.
	''' </summary>
	Public Sub Opening(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		' The exclamation mark is part of the literal and is typed as is. There is no formatting
		' or transformation step between the string and the comment text.
		applicationObject.Selection.TypeText("Really nice opening to your introduction!")
	End Sub

	Public Sub GoodOrganization(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		applicationObject.Selection.TypeText("Good organization of the literature.")
	End Sub

	Public Sub GreatLiteratureReview(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		applicationObject.Selection.TypeText("Great literature review!")
	End Sub

	''' <summary>
	''' Critique handlers and praise handlers differ only in their strings. Nothing records which
	''' buttons were used, so one passage can receive both kinds of comment, and each click adds
	''' another.
	''' </summary>
	Public Sub InadequateLiterature(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		applicationObject.Selection.TypeText("The hypothesis should be logically derived based on the literature " & _
																 "review. Your review and/or organization of the literature " & _
																 "doesn't support this hypothesis adequately (Chapter 2, 2.05, p. 28).")
	End Sub


	Public Sub Rationale(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		' From here the continuation uses a trailing & with no underscore, which Visual Basic
		' accepts as an implicit line continuation. The result is the same single string that the
		' " & _" form produces earlier in the file.
		applicationObject.Selection.TypeText("Each hypothesis/research question should have clearly developed " &
																"rationale in the literature review (Chapter 2, 2.05, p. 28).")
	End Sub

	Public Sub Location(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		applicationObject.Selection.TypeText("The hypothesis or thesis statement should be located towards the end " & _
																 "of the introduction after the background information has been given " & _
																 "in the beginning of the paper (Chapter 2, 2.05, p. 28).")
	End Sub

	Public Sub MultipleHyotheses(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		applicationObject.Selection.TypeText("In the case of multiple hypotheses within one paper make sure " &
																"background information and rationale are efficiently explained " &
																"for each hypothesis (Chapter 2, 2.05, p. 28).")
	End Sub

	Public Sub HypothesisThesisMissing(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		applicationObject.Selection.TypeText("The hypothesis or thesis statement is missing.")
	End Sub

	Public Sub Unclear(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		applicationObject.Selection.TypeText("The hypothesis needs to be clearer and more concise " &
																 "(Chapter 2, 2.05, p. 28).")
	End Sub

	Public Sub OperationallyDefineTerms(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		applicationObject.Selection.TypeText("If a hypothesis or thesis statement contains words or concepts that " &
																 "would be considered operational definitions, these definitions need to " &
																 "be explained as well.")
	End Sub

	''' <summary>
	''' Method-section advice begins here. These handlers are independent of the introduction ones
	''' and can run in any order, because each one reads only the current selection and touches no
	''' shared field of its own.
	''' </summary>
	Public Sub Organization(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		applicationObject.Selection.TypeText("The method section should be split into several different subcategories " &
																 "with two different emphases: one emphasis describing participants and the " &
																 "other describing the procedure (Chapter 2, 2.06, p. 28) (Figure 2.1 pp. 44-45). " &
																 "It is common for it to be in in three main subsections including a) " &
																 "Participants, b) Instruments, and c) Procedure.")
	End Sub

	Public Sub MethodIncludes(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		applicationObject.Selection.TypeText("Subsections should cover a) experimental manipulations or interventions, " &
																 "b) sampling procedures/size, c) measurement approaches, and d) research " &
																 "design/procedure. The methodology should be stated with clarity so the study " &
																 "is understandable and repeatable (Chapter 2, 2.06, p. 28) (Figure 2.1 " &
																 "pp. 44-45).")
	End Sub

	Public Sub Participants(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		applicationObject.Selection.TypeText("Important characteristics of the participants or subjects are discussed thoroughly " &
																 "in the method section of the paper. Any important demographic characteristics " &
																 "of the participant population are thoroughly described because it is important " &
																 "to illustrate the representativeness of the sample (Chapter 2, Section 2.06, " &
																 "p. 29) (Figure 2.1 pp. 44-45 and Figure 2.2 pp. 54-56).")
	End Sub

	Public Sub Recruiting(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		applicationObject.Selection.TypeText("The process, requirements, and regulations used in recruiting participants " &
																 "should be clarified in this section.")
	End Sub

	Public Sub MeasurementsandInstruments(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		applicationObject.Selection.TypeText("Measurement approaches should be described in several ways. Thoroughly " &
																 "discuss any instruments used; if any particular instrument is used then " &
																 "also discuss the validity of the instrument. Discuss any other measurement " &
																 "approaches that might be used (Chapter 2, 2.06, p. 31) (Figure 2.1, pp. 44-45).")
	End Sub

	Public Sub Reliability(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		applicationObject.Selection.TypeText("Historical reliability statistics should be included in your description " &
																 "of this instrument.")
	End Sub

	Public Sub Validity(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		applicationObject.Selection.TypeText("A brief rationale for the validity of this instrument should be included in " &
																 "this section.")
	End Sub

	''' <summary>
	''' Short instrument notes such as this one carry no reference in parentheses. They still anchor
	''' and type exactly like the longer entries.
	''' </summary>
	Public Sub ExampleItem(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		applicationObject.Selection.TypeText("Include an example item for clarity.")
	End Sub

	''' <summary>
	''' Appendix and Appendices further down are two separate callbacks with different texts. A
	''' ribbon control bound to one of these names never reaches the other.
	''' </summary>
	Public Sub Appendix(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		applicationObject.Selection.TypeText("Include the complete instrument in an appendix.")
	End Sub

	Public Sub ProcedureandResearchDesign(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		applicationObject.Selection.TypeText("The method section should contain a description of the research design " &
																 "and give specific detail as to whether: a) the design was with or without " &
																 "intervention, b) multiple methods were used, and c) other descriptive details " &
																 "that allow the reader to clearly understand the specific methodology. " &
																 "(Chapter 2, 2.06, p. 31) (Figure 2.1, pp. 44-45).")
	End Sub

	Public Sub SampleSizeandProcedure(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		applicationObject.Selection.TypeText("Sampling procedures must be systematic and size must be appropriate " &
																 "to represent the intended population. Fully describe the locations " &
																 "and times that data were gathered, the percentages of the population " &
																 "that are represented in the sample, and how the sampling procedure " &
																 "was determined (Chapter 2, 2.06, p. 29) (Figure 2.1, pp. 44-45).")
	End Sub

	''' <summary>
	''' Praise for the method section, using the same two calls. Each click creates one new comment,
	''' so praising several passages means selecting each one and clicking again.
	''' </summary>
	Public Sub WellWrittenMethod(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		applicationObject.Selection.TypeText("Well written Method section.")
	End Sub

	Public Sub GoodWorkParticipants(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		applicationObject.Selection.TypeText("Good work on the participants section.")
	End Sub

	Public Sub ThoroughInstrument(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		applicationObject.Selection.TypeText("Thorough instrument description. Nice work!")
	End Sub

	Public Sub GoodProcedure(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		applicationObject.Selection.TypeText("Your procedure did an excellent job or telling the reader exactly what you " &
																 "plan to do. Good work!")
	End Sub

	''' <summary>
	''' Results advice begins here. This handler and Discussion1 end in a digit that is part of the
	''' declared name, so any reference to them has to include it.
	''' </summary>
	Public Sub Results1(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		applicationObject.Selection.TypeText("The results portion of the paper should explain and report the findings of " &
																 "the research (Chapter 2, 2.07, p. 32).")
	End Sub

	Public Sub AllFindings(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		applicationObject.Selection.TypeText("Findings that support and those that are inconsistent with the hypothesis " &
																 "both should be included (Chapter 2, 2.07, p. 32).")
	End Sub

	Public Sub HypothesisStatement(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		applicationObject.Selection.TypeText("Each Hypothesis and research question should be addressed in the results " &
																 "section.")
	End Sub
	Public Sub SingleDataPoints(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		applicationObject.Selection.TypeText("Do not discuss individual scores unless using the case study method or to " &
																 "use as an exemplar (Chapter 2, 2.07, p. 32).")
	End Sub
	''' <summary>
	''' NoImplications and Implications insert opposite-sounding advice meant for different
	''' sections. The code does not check which section the selection is in, so the user who clicks
	''' makes that choice.
	''' </summary>
	Public Sub NoImplications(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		applicationObject.Selection.TypeText("Inferences about the data and what it implies should not be included in " &
																 "the results section but in the discussion section of the paper (Chapter 2, " &
																 "2.07, p. 32).")
	End Sub

	''' <summary>
	''' Discussion advice. From here to the end of the region the handlers cover later paper
	''' sections but follow the identical pattern, so their order in the file has no effect on the
	''' ribbon.
	''' </summary>
	Public Sub Discussion1(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		applicationObject.Selection.TypeText("The discussion section should primarily refer to the results and whether " &
																 "the data confirm or negates the original hypotheses and the implications " &
																 "of the results (Chapter 2, 2.08, pp. 35-36).")
	End Sub

	Public Sub Implications(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		applicationObject.Selection.TypeText("The researcher should discuss the inferences, consequences, and application " &
																 "for the results (Chapter 2, 2.08, p. 35).")
	End Sub

	Public Sub PotentialIssues(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		applicationObject.Selection.TypeText("A discussion of potential biases, research imperfections, extraneous " &
																 "variables, limitations, and internal/external validity of findings is " &
																 "appropriate here (Chapter 2, 2.08, p. 35).")
	End Sub

	Public Sub Closing(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		applicationObject.Selection.TypeText("The discussion section should end with a concise conclusion revealing the " &
																 "importance of the study (Chapter 2, 2.08, p. 36).")
	End Sub

	Public Sub Footnotes(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		applicationObject.Selection.TypeText("Footnotes are used to strengthen the text and should not be overly " &
																 "elaborate or express any unnecessary information. A footnote should " &
																 "relay one simple thought not several complex thoughts. When a footnote " &
																 "is numbered it is typically relaying information about sources within the " &
																 "text (Chapter 2, 2.12, pp. 37-38) (Figure 2.1 p. 51).")
	End Sub

	''' <summary>
	''' Four pieces concatenated with the implicit continuation form. Each piece except the last
	''' ends in a space, which keeps words such as "might include" and "brief" separate.
	''' </summary>
	Public Sub Appendices(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		applicationObject.Selection.TypeText("Include supplemental materials in appendices. Appendices might include " &
																 "brief information that is easily printed, a discussion of any complicated " &
																 "tools used, and any article lists that were not previously mentioned but " &
																 "bear source data for the paper (Chapter 2, 2.13, pp. 38-39) (Figure 2.1, p. 52).")
	End Sub

	''' <summary>
	''' Last handler in the region, and like the rest it holds no state. A new entry is another
	''' Public Sub with the same single IRibbonControl parameter and the same two calls in the same
	''' order.
	''' </summary>
	Public Sub PunctPeriods(ByVal control As Office.IRibbonControl)
		applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
		applicationObject.Selection.TypeText("Periods ( . ) are most frequently used to end declarative sentences. " &
																 "They are also used in many abbreviations (e.g., Ph.D., Dr., Mrs.) and " &
																 "when noting initials in a name, such as D. B. Cooper.")
	End Sub
#End Region


End Class
