' Attaches fixed writing-feedback notes as Word comments on whatever text is selected. The notes
' cover verb forms, sentence flow, variety, conjunctions, complex sentences, run-ons and
' fragments. Each public Sub has the ribbon button callback shape, taking an IRibbonControl, and
' makes the same two calls on applicationObject's Selection: it adds a comment anchored to the
' selection's range, then types its message. The message becomes the comment body only because
' Word moves the selection into a comment added through Selection, so the add must come before the
' typing. The handlers keep no state of their own beyond applicationObject, so they can run in any
' order and any number of times.
Option Strict Off
Option Explicit On

Imports System
Imports Extensibility
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Word
Imports System.Windows.Forms
Imports System.Drawing

Partial Public Class ConnectAPA41
    Implements IDTExtensibility2
    Implements IRibbonExtensibility
    Implements CustomComments.IComments

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ''Comments

    Public Sub verbformModalVerbFormsPresent(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Anchors the comment to the range selected when the button is clicked. If nothing is
        ' selected, that range is the collapsed insertion point, and nothing here checks for that
        ' case first.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Runs only after Add, so the text goes into the new comment. Typed first, it would
        ' replace the selected document text whenever Word's typing-replaces-selection option is
        ' on. If Add throws, the method stops before this line and nothing is typed anywhere.
        applicationObject.Selection.TypeText("Use a modal helping verb (indicates ability (e.g., can), obligation (e.g., must), possibility (e.g., may, might, or could), or advice (e.g., should)) here.")

    End Sub
    ''' <summary>
    ''' Ribbon callbacks are looked up by method name, so renaming this or any sibling handler must
    ''' be matched wherever ribbon markup names it. The spelling is used exactly as it stands.
    ''' </summary>
    Public Sub Iverbformnfinitives(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Quotations inside the message use single quotes because a double quote in a Visual Basic
        ' string literal would have to be written doubled.
        applicationObject.Selection.TypeText("Use an infinitive (i.e., 'to' plus a bare form of the verb) following this verb.")

    End Sub
    ''' <summary>
    ''' Pressing the button twice on the same text adds two separate comments, because no handler
    ''' looks for an existing comment on the range.
    ''' </summary>
    Public Sub verbformGerunds(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The literal is the whole comment body. Rewording it affects only comments added
        ' afterward, not ones already saved in documents.
        applicationObject.Selection.TypeText("This verb should be followed by a second verb with -ing added.")

    End Sub

    ''' <summary>
    ''' Follows the same add-then-type order as every handler in this class. A new feedback button
    ''' is a copy of one of these pairs of calls with a new method name and message.
    ''' </summary>
    Public Sub verbformPrepositions(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("If the object of a preposition is a verb and that preposition immediately follows a verb add -ing to the prepositional verb.")

    End Sub
    ''' <summary>
    ''' Flow, SentenceUnclear, Filler and Redundant never read the selected text's content; the
    ''' selection matters only as the comment's anchor.
    ''' </summary>
    Public Sub Flow(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("This passage is choppy. Rewrite to improve the flow for clarity.")

    End Sub
    Public Sub SentenceUnclear(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Unclear. Rewrite so that your intended meaning is more apparent to the reader.")

    End Sub
    Public Sub Filler(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The message refers to the selected text, which matches the comment's anchor only when
        ' the user selected something before clicking rather than leaving a bare insertion point.
        applicationObject.Selection.TypeText("The selected text is filler that adds to the length of your paper without adding sufficient value. Remove it and/or rewrite this portion of your paper.")

    End Sub
    Public Sub Redundant(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("This text is repetitive, as you have previously made this point.")

    End Sub
    ''' <summary>
    ''' VarySentence, VaryVocabulary, VaryUseAdverb, VaryPrepositionalPhrase and VarySentenceLength
    ''' share only the calling pattern, not any text, so each message can be edited on its own.
    ''' </summary>
    Public Sub VarySentence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Using the same sentence structure over and over throughout a paper makes it a chore to read and can weaken the effectiveness of the text.")

    End Sub
    ''' <summary>
    ''' No counting of repeated words in the document happens here; the note is typed the same
    ''' whatever the selection contains.
    ''' </summary>
    Public Sub VaryVocabulary(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Frequent repetition of similar words weakens prose and discourages people from reading to the end of an essay. Use a wider variety of words to effectively convey intent and increase the readability of the text.")

    End Sub
    Public Sub VaryUseAdverb(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The comma advice is part of the message only; the handler inserts no comma or adverb
        ' into the document itself.
        applicationObject.Selection.TypeText("Vary sentence structure. Begin this sentence with an adverb and set it off with a comma (e.g., Eventually).")

    End Sub
    Public Sub VaryPrepositionalPhrase(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The ellipsis here is a single Unicode character, not three periods, so the source file's
        ' encoding must keep it intact for the comment to show it correctly.
        applicationObject.Selection.TypeText("Vary sentence structure. Begin this sentence with an prepositional phrase and set it off with a comma (e.g., In the last year, …).")

    End Sub
    Public Sub VarySentenceLength(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' This is the shortest message in the class. TypeText inserts whatever length it is given,
        ' so short and very long notes go through the same path.
        applicationObject.Selection.TypeText("Vary sentence length.")

    End Sub
    ''' <summary>
    ''' ConfusingLongSentence, ConfusingSubject and InterruptingThought all speak of a sentence, but
    ''' the comment covers exactly the selection, which may span more or less than one sentence.
    ''' </summary>
    Public Sub ConfusingLongSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Make sure when writing that the sentence is not so long and wordy that the main point is lost. Complex sentences often strengthen a paper, but only when they convey the point clearly.")

    End Sub
    Public Sub ConfusingSubject(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The subject of your sentence should be easy to understand and clearly connected to the verb. It may help to reorganize the sentence in such a way that relationship between the subjects and verbs is clear.")

    End Sub
    Public Sub InterruptingThought(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Moving the interrupting thought is advice to the writer only; the handler changes no
        ' document text outside the new comment.
        applicationObject.Selection.TypeText("When a sentence contains an interrupting thought that separates the subject and the verb it can be hard for the reader to grasp the main point of the sentence. Try rearranging the sentence so the interrupting thought is at the beginning or end of the sentence.")

    End Sub
    Public Sub MissingStrongVerbs(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The nested parentheses and hyphenated verb forms are all one literal, typed in a single
        ' call as the comment body.
        applicationObject.Selection.TypeText("When a sentence is worded in such a way that the verbs are weak it makes the sentence weak. To strengthen the sentence, erase weak verbs and use the nouns in the sentence to create new strong verbs. Strong verbs are common verbs that change their stem spelling (i.e. do not end in -ed) in the simple past tense and past participle forms (e.g., sing-sang-sung or arise-arose-arisen).")

    End Sub
    ''' <summary>
    ''' No citations in the document are inspected; the selected range decides only where the
    ''' reminder appears.
    ''' </summary>
    Public Sub Evidence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("You have yet to discuss the evidence or cite any works that support this assertion.")

    End Sub


    Public Sub Parallel(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use parallel grammatical structure in this list, such that each item is a verb or a noun or a phrase, e.g., 'eggs, bacon and toast' or 'jumping, riding and sitting.'")

    End Sub
    ''' <summary>
    ''' Combine is the general case. The coordinatingconj handlers that follow each name a specific
    ''' joining word or mark instead.
    ''' </summary>
    Public Sub Combine(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("It would be more effective to combine these sentences. Combine and rewrite.")
    End Sub
    ''' <summary>
    ''' The semicolon, and, and but handlers end their messages with a space after the closing
    ''' quote, so that space becomes the last character of the comment body. The for, nor, or, so
    ''' and yet handlers add an explanatory sentence instead.
    ''' </summary>
    Public Sub coordinatingconjsemicolon(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Combine these two ideas into a single sentence using ';.' ")
    End Sub
    Public Sub coordinatingconjand(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Join these two ideas by combining them into a single sentence using 'and.' ")
    End Sub
    Public Sub coordinatingconjbut(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Contrast these two ideas by combining them into a single sentence using 'but.' ")

    End Sub
    ''' <summary>
    ''' The for, nor, or, so and yet messages repeat the same middle sentence about strengthening
    ''' the relationship word for word. A change to that wording has to be made in each of the five
    ''' literals.
    ''' </summary>
    Public Sub coordinatingconjfor(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Combine these two ideas into a single sentence using 'for.' This will strengthen the relationship between the two ideas. The conjunction 'for' is used when one idea gives the reason for the other idea.")

    End Sub
    Public Sub coordinatingconjnor(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Combine these two ideas into a single sentence using 'nor.' This will strengthen the relationship between the two ideas. The conjunction 'nor' is used to indicate a negative idea.")
    End Sub
    Public Sub coordinatingconjor(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Combine these two ideas into a single sentence using 'or.' This will strengthen the relationship between the two ideas. The conjunction 'or' is used to provide a choice or offer an alternative.")
    End Sub
    Public Sub coordinatingconjso(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Combine these two ideas into a single sentence using 'so.' This will strengthen the relationship between the two ideas. The conjunction 'so' is used to show a causal relationship between two ideas.")

    End Sub
    Public Sub coordinatingconjyet(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Combine these two ideas into a single sentence using 'yet.' This will strengthen the relationship between the two ideas. The conjunction 'yet' is used to introduce a surprising idea.")

    End Sub
    Public Sub ComplexRelativePronouns(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Relative pronouns that introduce dependent clauses can be used to create complex sentences. Use 'who, whom, whoever, whomever, that, which, or whose' to provide additional information about a person.)")
    End Sub


    ''' <summary>
    ''' This message names no particular subordinator; the complex handlers after it give categories
    ''' of them with examples.
    ''' </summary>
    Public Sub ComplexSubject(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("In a complex sentence it is common to put the subject of the sentence after the subordinator.")
    End Sub
    ''' <summary>
    ''' complexSubordinatingConjunction, complexResult, complexDependency, complexContrast,
    ''' complexConclusion and complexTime each open with the same definition of a complex sentence,
    ''' copied into their own literal. Editing that definition means editing all six strings.
    ''' </summary>
    Public Sub complexSubordinatingConjunction(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("A complex sentence has a complete (i.e., can stand alone (subject, verb, and complete idea)) independent clause and an incomplete (i.e., subject and verb only) dependent clause connected by a subordinating conjunction. Use a subordinating conjunction to create a complex sentence here.")
    End Sub
    ''' <summary>
    ''' Among these handlers, only the category of subordinator and its example list differ after
    ''' the shared definition.
    ''' </summary>
    Public Sub complexResult(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("A complex sentence has a complete (i.e., can stand alone (subject, verb, and complete idea)) independent clause and an incomplete (i.e., subject and verb only) dependent clause. Use a subordinating conjunction that suggests enabling a result (e.g., 'as, because, since, so that') to create a complex sentence here.")
    End Sub
    Public Sub complexDependency(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("A complex sentence has a complete (i.e., can stand alone (subject, verb, and complete idea)) independent clause and an incomplete (i.e., subject and verb only) dependent clause. Use a subordinating conjunction that suggests dependency of conditions (e.g., 'as long as, even if, if, so that, unless, etc.') to create a complex sentence here.")
    End Sub
    Public Sub complexContrast(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("A complex sentence has a complete (i.e., can stand alone (subject, verb, and complete idea)) independent clause and an incomplete (i.e., subject and verb only) dependent clause. Use a subordinating conjunction that suggests contrast (e.g., 'although, though, even though, where as, etc.,') to create a complex sentence here.")
    End Sub
    Public Sub complexConclusion(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("A complex sentence has a complete (i.e., can stand alone (subject, verb, and complete idea)) independent clause and an incomplete (i.e., subject and verb only) dependent clause. Use a subordinating conjunction that suggests conclusion (e.g., 'finally or eventually) to create a complex sentence here.")
    End Sub
    Public Sub complexTime(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The example list, including its closing "etc.", is typed exactly as written into the
        ' comment.
        applicationObject.Selection.TypeText("A complex sentence has a complete (i.e., can stand alone (subject, verb, and complete idea)) independent clause and an incomplete (i.e., subject and verb only) dependent clause. Use a subordinating conjunction that suggests timing (e.g., 'after, before, since, until, when, whenever, while, etc.') to create a complex sentence here.")
    End Sub


    ''' <summary>
    ''' Runon is the bare note. RunOnTwoSentences, RunonAddSubordinator, RunonAddCoordinator and
    ''' RunonAddSemicolon begin with the same sentence and append a specific rewrite instruction.
    ''' </summary>
    Public Sub Runon(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("This is a run-on sentence.")
    End Sub
    Public Sub RunOnTwoSentences(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("This is a run-on sentence. Break up into two or more sentences.")
    End Sub
    Public Sub RunonAddSubordinator(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("This is a run-on sentence. Rewrite by adding a subordinator (e.g., after, although, as, because, before, since, when, while, whereas, etc.).")
    End Sub
    ''' <summary>
    ''' The seven coordinators listed here are the same words the coordinatingconj handlers each
    ''' give their own note.
    ''' </summary>
    Public Sub RunonAddCoordinator(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("This is a run-on sentence. Rewrite by adding a coordinator (e.g., for, and, nor, but, or, yet, so, etc.).")
    End Sub
    Public Sub RunonAddSemicolon(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("This is a run-on sentence. Rewrite by adding a semicolon.")
    End Sub
    ''' <summary>
    ''' SentenceFragment is the general note. The six handlers after it split the case by what is
    ''' missing (a subject, a verb, or a complete idea) and by whether to combine or rewrite.
    ''' </summary>
    Public Sub SentenceFragment(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("This is a sentence fragment. Rewrite to ensure that the sentence has both a subject and verb and is a complete thought.")
    End Sub

    ''' <summary>
    ''' The Combine variants tell the writer to merge with a related sentence, but the comment is
    ''' anchored only to the selected fragment; nothing links it to the other sentence.
    ''' </summary>
    Public Sub SentenceFragmentMissingSubjectCombine(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("This sentence is missing a subject. Combine with a related sentence.")
    End Sub
    Public Sub SentenceFragmentMissingSubjectAddSubject(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("This sentence is missing a subject. Add a subject to make a complete sentence.")
    End Sub
    Public Sub SentenceFragmentMissingVerbCombine(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("This sentence is missing a verb. Combine with a related sentence.")
    End Sub
    Public Sub SentenceFragmentMissingVerbAddVerb(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("This sentence is missing a verb. Add a verb to make a complete sentence.")
    End Sub

    ''' <summary>
    ''' The name points to dependent clauses, but the typed note speaks of an incomplete sentence in
    ''' general. The text, not the name, is what the user sees.
    ''' </summary>
    Public Sub SentenceFragmentDependentClauseCombine(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("This is not a complete sentence. Combine with a related sentence.")
    End Sub

    Public Sub SentenceFragmentDependentClauseRewrite(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' After TypeText the insertion point sits just after the typed note inside the comment, so
        ' the user can keep typing into the same comment.
        applicationObject.Selection.TypeText("This is not a complete sentence. Rewrite to ensure that it is a complete idea.")
    End Sub

End Class
