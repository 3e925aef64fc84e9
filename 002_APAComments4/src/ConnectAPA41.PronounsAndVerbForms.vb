' Attaches a fixed feedback remark as a Word comment to whatever text the user has selected, with
' one public Sub per remark. Each Sub has the ribbon callback signature, ignores its
' IRibbonControl argument, and makes one call: it reads the current Selection from
' applicationObject and passes that Selection's Range and a hard-coded string to Comments.Add. The
' handlers share only the applicationObject field of ConnectAPA41, which must already refer to the
' running Word application when a button is clicked. They keep no state of their own and do not
' call one another, so they can run in any order and any number of times. The remarks cover
' pronoun case, reflexives, subject and verb rules, verb forms, and style issues such as flow,
' variety and evidence.
Imports System
Imports Extensibility
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop
Imports System.Resources
Imports CustomComments

Partial Public Class ConnectAPA41



    ''' <summary>
    ''' The IRibbonControl parameter is the form an onAction ribbon callback must take, and the body
    ''' never reads it, so each remark needs its own Sub. Ribbon markup binds such callbacks by
    ''' name, so renaming a Sub means changing the markup that names it as well.
    ''' </summary>
    Public Sub ObjectivePronounSecondPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The comment goes into the Selection's collection but is anchored by the range passed to
        ' Add. When nothing is selected, that range is collapsed and Word anchors the comment at
        ' the insertion point.
        ' Each click adds a new comment, so clicking twice on the same selection leaves two
        ' identical comments. The Comment object that Add returns is not kept.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use second person objective (pronoun is the object of the sentence) here (i.e., you).")
    End Sub

    ''' <summary>
    ''' If applicationObject is Nothing when the button is clicked, the member access throws
    ''' NullReferenceException before Word is touched and no comment is created. The same holds for
    ''' every handler in this class.
    ''' </summary>
    Public Sub ObjectivePronounThirdPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The i.e. list gives several third person forms in one remark, because the handler only
        ' inserts text and cannot tell the gender or role of the selected word.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use third person objective (pronoun is the object of the sentence) here (i.e., him, her, it, whom, or whomever).")
    End Sub

    ''' <summary>
    ''' Each singular and plural pair of handlers differs only in the pronoun named in the string.
    ''' The Word call is the same in all of them, so only the literal changes when a remark is
    ''' reworded.
    ''' </summary>
    Public Sub ObjectivePronounFirstPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use first person objective (pronoun is the object of the sentence) here (i.e., us).")
    End Sub

    ''' <summary>
    ''' This text is the same, character for character, as the text in
    ''' ObjectivePronounSecondPersonsingular, since English uses you for both numbers. The two
    ''' literals are separate, so editing one does not change the other.
    ''' </summary>
    Public Sub ObjectivePronounSecondPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use second person objective (pronoun is the object of the sentence) here (i.e., you).")
    End Sub

    ''' <summary>
    ''' Add raises a COM error when Word refuses the comment, for example in a document protected
    ''' against comments. There is no Try block here, so the error leaves the callback and nothing
    ''' is added.
    ''' </summary>
    Public Sub ObjectivePronounThirdPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Selection.Comments and Selection.Range are both read within this one statement and
        ' nothing runs between them. The comment is therefore always placed on the text that was
        ' selected at click time.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use third person objective (pronoun is the object of the sentence) here (i.e., them).")
    End Sub

    ''' <summary>
    ''' The possessive handlers come in two groups. This group names the form that stands before a
    ''' noun (my, your, their), and the group further down names the form that stands alone (mine,
    ''' yours, theirs).
    ''' </summary>
    Public Sub PossessiveAdjectivFirstPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use a first person possessive pronoun as an adjective (describes the ownership of the object of the sentence) here (i.e., my).")
    End Sub

    Public Sub PossessiveAdjectivSecondPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The string matches PossessiveAdjectivSecondPersonplural exactly, and both give your as
        ' the example.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use a second person possessive pronoun as an adjective (describes the ownership of the object of the sentence) here (i.e., your).")
    End Sub

    Public Sub PossessiveAdjectivThirdPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Word stores the string exactly as written, commas and the trailing "or whose" included,
        ' so the user sees this four-item list verbatim in the comment.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use a third person possessive pronoun as an adjective (describes the ownership of the object of the sentence) here (i.e., his, her, its, or whose).")
    End Sub

    Public Sub PossessiveAdjectivFirstPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Word records its current user name and the current time as the comment's author and
        ' date. The handler sets neither, so the author shown is whoever is signed in to Word.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use a first person possessive pronoun as an adjective (describes the ownership of the object of the sentence) here (i.e., our).")
    End Sub

    Public Sub PossessiveAdjectivSecondPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use a second person possessive pronoun as an adjective (describes the ownership of the object of the sentence) here (i.e., your).")
    End Sub

    Public Sub PossessiveAdjectivThirdPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use a third person possessive pronoun as an adjective (describes the ownership of the object of the sentence) here (i.e., their).")
    End Sub

    ''' <summary>
    ''' This handler's name lacks the Pronoun part its neighbours have, so a text search for
    ''' PossessivePronoun will not find it.
    ''' </summary>
    Public Sub PossessiveFirstPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use a first person possessive pronoun (takes the place of the possessive adjective and noun) here (i.e., mine).")
    End Sub

    Public Sub PossessivePronounSecondPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The string matches PossessivePronounSecondPersonplural exactly, and both give yours as
        ' the example.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use a second person possessive pronoun (takes the place of the possessive adjective and noun) here (i.e., yours).")
    End Sub

    Public Sub PossessivePronounThirdPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Only his and hers are listed here. Any further example form has to be added to the
        ' string, since nothing builds the list.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use a third person possessive pronoun (takes the place of the possessive adjective and noun) here (i.e., his, or hers).")
    End Sub

    Public Sub PossessivePronounFirstPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use a first person possessive pronoun (describes the ownership of the object of the sentence or prepositional phrase) here (i.e., ours).")
    End Sub

    Public Sub PossessivePronounSecondPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use a second person possessive pronoun (takes the place of the possessive adjective and noun) here (i.e., yours).")
    End Sub

    Public Sub PossessivePronounThirdPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The plural possessive handlers mirror the singular ones in order (first, second, third
        ' person) and each names one pronoun.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use a third person possessive pronoun (takes the place of the possessive adjective and noun) here (i.e., theirs).")
    End Sub

    ''' <summary>
    ''' All eight Reflexive handlers share the first and last sentences of their remark and differ
    ''' only in the middle sentence that names the pronoun pair, such as I-myself. Rewording a
    ''' shared sentence means editing each of the eight literals separately.
    ''' </summary>
    Public Sub ReflexiveFirstPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use reflexive pronouns when you want to emphasize that the subject of the sentence does an action to him- or herself. For first person singular use I-myself. The noun and pronoun should be in agreement.")
    End Sub

    Public Sub ReflexiveSecondPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use reflexive pronouns when you want to emphasize that the subject of the sentence does an action to him- or herself. For second person singular use you-yourself. The noun and pronoun should be in agreement.")
    End Sub

    ''' <summary>
    ''' Third person singular is split across three handlers, one each for he-himself, she-herself
    ''' and it-itself, so a single click inserts only one pair.
    ''' </summary>
    Public Sub ReflexiveThirdPersonMasculinesingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use reflexive pronouns when you want to emphasize that the subject of the sentence does an action to him- or herself. For third person singular use he-himself. The noun and pronoun should be in agreement.")
    End Sub

    Public Sub ReflexiveThirdPersonFemininesingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use reflexive pronouns when you want to emphasize that the subject of the sentence does an action to him- or herself. For third person singular use she-herself. The noun and pronoun should be in agreement.")
    End Sub

    Public Sub ReflexiveThirdPersonUnidentifiedsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use reflexive pronouns when you want to emphasize that the subject of the sentence does an action to him- or herself. For third person singular use it-itself. The noun and pronoun should be in agreement.")
    End Sub

    Public Sub ReflexiveFirstPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use reflexive pronouns when you want to emphasize that the subject of the sentence does an action to him- or herself. For first person plural use we-ourselves. The noun and pronoun should be in agreement.")
    End Sub

    Public Sub ReflexiveSecondPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use reflexive pronouns when you want to emphasize that the subject of the sentence does an action to him- or herself. For second person plural use you-yourselves. The noun and pronoun should be in agreement.")
    End Sub

    Public Sub ReflexiveThirdPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use reflexive pronouns when you want to emphasize that the subject of the sentence does an action to him- or herself. For third person plural use they-themselves. The noun and pronoun should be in agreement.")
    End Sub

    Public Sub SubjectVerbAgreement(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The string ends with a space after the final period, and Word keeps that space as part
        ' of the comment text.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The subject and verb of a sentence must agree in number (i.e., singular or plural). ")
    End Sub

    ''' <summary>
    ''' The first sentence here repeats the SubjectVerbAgreement remark word for word, and two
    ''' sentences follow about the interrupting phrase. The repeated sentence is not shared, so both
    ''' literals must be changed together if that wording changes.
    ''' </summary>
    Public Sub SubjectVerbAgreementINteruptingPhrase(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The subject and verb of a sentence must agree in number (i.e., singular or plural). Your verb agrees with the noun in the interrupting phrase rather than the subject of the sentence. Rewrite so that the subject and the verb of the sentence agree.")
    End Sub

    Public Sub SubjectsSubjects(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Parentheses, periods and commas inside the string are ordinary characters to VB. Only a
        ' double quote would need escaping, by doubling it.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The subject of a sentence must be a noun (e.g., student, I, or a verb with -ing added (e.g., learning), verb phrase (e.g., To err is human.), or clause (e.g., What I like is pizza.).")
    End Sub

    Public Sub CompleteSubject(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The complete subject of a sentence includes the noun or pronoun and all of the descriptors of that noun.")
    End Sub

    Public Sub SubjectsSubjectPosition(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The subject of a sentence typically appears prior to the main verb or verb phrase.")
    End Sub

    Public Sub SubjectsCompoundSubjects(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "More than one noun can be joined by a conjunction (e.g., and) to form a compound subject.")
    End Sub

    ''' <summary>
    ''' Like SubjectVerbAgreement, this literal ends with a trailing space, and Word stores that
    ''' space as part of the comment.
    ''' </summary>
    Public Sub SubjectsUnstatedSubjects(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Commands sometimes have an implied subject (i.e., the subject is not spelled out within the sentence). ")
    End Sub

    ''' <summary>
    ''' The two preposition remarks are independent. A user who wants both must click twice, which
    ''' puts two separate comments on the same range.
    ''' </summary>
    Public Sub PrepPrepositions(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "A preposition is a word that links nouns and pronouns to other phrases in the sentence. These prepositional phrases provide further information (i.e., movement or position) about the subject and verb.")
    End Sub

    Public Sub PrepNounsinPrepositionalPhrases(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Nouns in prepositional phrases are never the subject of the sentence.")
    End Sub

    Public Sub ActionVerb(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use an action verb (describes the action the subject performs) here.")
    End Sub

    ''' <summary>
    ''' The verb form handler names begin with a lowercase letter. VB identifiers are
    ''' case-insensitive, so no other Sub in ConnectAPA41 may have a name that differs from one of
    ''' these only by case.
    ''' </summary>
    Public Sub verbformsLinkingVerbstateofbeing(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use an linking verb (describes a state of being) here (i.e., am, are, is, was, or were).")
    End Sub

    Public Sub verbformLinkingVerblinksubjectwithdescriptives(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use a linking verb (link the subject to descriptive words) here (e.g., a form of act, appear, become, feel, get, look, remain, seem, smell, sound, or taste).")
    End Sub

    ''' <summary>
    ''' The three HelpingVerb handlers split one topic by purpose (tense, negative structure and
    ''' question structure), and each gives its own example words.
    ''' </summary>
    Public Sub verbformHelpingVerbtense(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use a helping verb that communicates tense here (e.g., have, had, has been, etc.).")
    End Sub

    Public Sub verbformHelpingVerbnegativestructure(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use a helping verb that communicates negative structure here (e.g., do not, is not, are not, etc.).")
    End Sub

    Public Sub verbformHelpingVerbquestionstructure(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use a helping verb that communicates question structure here (e.g., do, does, or did).")
    End Sub

    Public Sub verbformModalVerbFormsPresent(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The remark nests parentheses inside parentheses. They are plain text in the literal and
        ' are passed to Word unchanged.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use a modal helping verb (indicates ability (e.g., can), obligation (e.g., must), possibility (e.g., may, might, or could), or advice (e.g., should)) here.")
    End Sub

    Public Sub Iverbformnfinitives(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The apostrophes around 'to' are plain characters inside a VB string. Only a double quote
        ' would have to be written as a doubled quote to appear in the text.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use an infinitive (i.e., 'to' plus a bare form of the verb) following this verb.")
    End Sub

    Public Sub verbformGerunds(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' This literal also ends with a space, which Word keeps in the stored comment.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "This verb should be followed by a second verb with -ing added. ")
    End Sub

    Public Sub verbformPrepositions(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "If the object of a preposition is a verb and that preposition immediately follows a verb add -ing to the prepositional verb.")
    End Sub

    ''' <summary>
    ''' From here on the remarks concern whole passages rather than single words. They still anchor
    ''' on whatever range is selected, so the selection the user makes before clicking decides how
    ''' much text the comment marks.
    ''' </summary>
    Public Sub Flow(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "This passage is choppy. Rewrite to improve the flow for clarity.")
    End Sub

    Public Sub SentenceUnclear(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Unclear. Rewrite so that your intended meaning is more apparent to the reader.")
    End Sub

    Public Sub Filler(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The remark tells the writer to remove the selected text, but the handler only adds a
        ' comment and leaves the document text unchanged.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The selected text is filler that adds to the length of your paper without adding sufficient value. Remove it and/or rewrite this portion of your paper.")
    End Sub

    Public Sub Redundant(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "This text is repetitive, as you have previously made this point.")
    End Sub

    ''' <summary>
    ''' VarySentence and VarySentenceLength are separate buttons with separate texts, so a reviewer
    ''' can flag structure and length on the same passage independently.
    ''' </summary>
    Public Sub VarySentence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Using the same sentence structure over and over throughout a paper makes it a chore to read and can weaken the effectiveness of the text.")
    End Sub

    Public Sub VaryVocabulary(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Frequent repetition of similar words weakens prose and discourages people from reading to the end of an essay. Use a wider variety of words to effectively convey intent and increase the readability of the text.")
    End Sub

    Public Sub VaryUseAdverb(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Vary sentence structure. Begin this sentence with an adverb and set it off with a comma (e.g., Eventually).")
    End Sub

    Public Sub VaryPrepositionalPhrase(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The literal holds a single ellipsis character rather than three periods. The source
        ' file's encoding must preserve that character for Word to show it correctly.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Vary sentence structure. Begin this sentence with an prepositional phrase and set it off with a comma (e.g., In the last year, …).")
    End Sub

    Public Sub VarySentenceLength(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' This is the shortest remark. A one-line string like this needs no change to the call if
        ' it is later expanded.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Vary sentence length.")
    End Sub

    Public Sub ConfusingLongSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The string is a single literal on one line. Splitting it over several lines would need
        ' the & operator, because VB strings cannot contain raw line breaks.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Make sure when writing that the sentence is not so long and wordy that the main point is lost. Complex sentences often strengthen a paper, but only when they convey the point clearly.")
    End Sub

    Public Sub ConfusingSubject(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The subject of your sentence should be easy to understand and clearly connected to the verb. It may help to reorganize the sentence in such a way that relationship between the subjects and verbs is clear.")
    End Sub

    Public Sub InterruptingThought(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When a sentence contains an interrupting thought that separates the subject and the verb it can be hard for the reader to grasp the main point of the sentence. Try rearranging the sentence so the interrupting thought is at the beginning or end of the sentence.")
    End Sub

    Public Sub MissingStrongVerbs(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' This is the longest remark. Its example verb forms are joined by hyphens inside one
        ' string, so Word shows them as written, for example sing-sang-sung.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When a sentence is worded in such a way that the verbs are weak it makes the sentence weak. To strengthen the sentence, erase weak verbs and use the nouns in the sentence to create new strong verbs. Strong verbs are common verbs that change their stem spelling (i.e. do not end in -ed) in the simple past tense and past participle forms (e.g., sing-sang-sung or arise-arose-arisen).")
    End Sub

    Public Sub Evidence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The wording assumes the selection covers the claim that needs support, because the
        ' comment is anchored to whatever range was selected.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "You have yet to discuss the evidence or cite any works that support this assertion.")
    End Sub

    Public Sub Parallel(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' A new remark is added the same way as every handler here: a Public Sub with this
        ' signature, a unique name, and one Comments.Add call with the new text.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use parallel grammatical structure in this list, such that each item is a verb or a noun or a phrase, e.g., 'eggs, bacon and toast' or 'jumping, riding and sitting.'")
    End Sub

End Class
