' Supplies ribbon button handlers that each attach one fixed piece of grammar feedback to whatever
' the user has selected in Word, as a Word comment. The feedback covers pronoun case, person and
' number, subject-verb agreement, subjects, prepositions and verb forms. Every handler makes the
' same two calls on applicationObject's Selection: it adds a comment anchored to the selection's
' range, then types a message, which lands in the new comment because Word moves the selection
' into the comment text after Comments.Add. That order is required, because typing first would put
' the message into the document body at the selection. No state is kept between clicks, and the
' IRibbonControl argument only satisfies the ribbon callback signature and is never read.
Imports System
Imports Extensibility
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop.Word
Imports Microsoft.Office.Interop
Imports CustomComments

Partial Public Class ConnectAPA41
    Implements Extensibility.IDTExtensibility2, IRibbonExtensibility, IComments


    '----pronouns------
    Public Sub PronounAGreementCompundSingularand(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Selection.Range is read before anything is typed, which ties the comment to exactly the
        ' text the user highlighted. Once this call returns, the selection sits inside the new
        ' comment rather than in the document.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' TypeText inserts at the selection, which is now the comment body. The message covers a
        ' compound antecedent of two singular nouns joined by "and", which takes a plural pronoun.
        applicationObject.Selection.TypeText(Text:="This pronoun is singular and it refers to two (i.e., compound antecedent) singular nouns joined by an and. Use a plural pronoun when referring to a compound antecedent that contains two singular nouns joined by an and.")
    End Sub

    ''' <summary>
    ''' The subjective-case block starts here, with one button for each person and number pair.
    ''' First person singular names "I" as the expected form.
    ''' </summary>
    Public Sub SUbjectivePronounFirstPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="Use first person subjective (pronoun is the subject of the sentence) here (i.e., I).")
    End Sub

    ''' <summary>
    ''' The second person singular message names "you", the same form the plural handler names.
    ''' </summary>
    Public Sub SubjectivePronounSecondPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="Use second person subjective (pronoun is the subject of the sentence) here (i.e., you).")
    End Sub

    ''' <summary>
    ''' Among the subjective messages, only the third person singular one lists several forms,
    ''' including the relative pronouns who and whoever.
    ''' </summary>
    Public Sub SubjectivePronounThirdPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="Use third person subjective (pronoun is the subject of the sentence) here (i.e., he, she, it, who, or whoever).")
    End Sub


    ''' <summary>
    ''' First person plural points the writer to "we" as the subject form.
    ''' </summary>
    Public Sub SubjectivePronounFirstPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="Use first person subjective (pronoun is the subject of the sentence) here (i.e., we).")
    End Sub

    ''' <summary>
    ''' The text typed here is identical to that of SubjectivePronounSecondPersonsingular, so the
    ''' resulting comment does not show which of the two buttons was pressed.
    ''' </summary>
    Public Sub SubjectivePronounSecondPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="Use second person subjective (pronoun is the subject of the sentence) here (i.e., you).")
    End Sub

    ''' <summary>
    ''' Third person plural closes the subjective block with "they".
    ''' </summary>
    Public Sub SubjectivePronounThirdPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="Use third person subjective (pronoun is the subject of the sentence) here (i.e., they).")
    End Sub

    ''' <summary>
    ''' The objective-case handlers mirror the subjective block one for one, swapping in the object
    ''' forms: me, you, him/her/it/whom/whomever, us, you and them.
    ''' </summary>
    Public Sub ObjectivePronounFirstPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="Use first person objective (pronoun is the object of the sentence) here (i.e., me).")
    End Sub

    ''' <summary>
    ''' Second person singular and plural objective handlers type the same sentence, just as their
    ''' subjective counterparts do.
    ''' </summary>
    Public Sub ObjectivePronounSecondPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="Use second person objective (pronoun is the object of the sentence) here (i.e., you).")
    End Sub

    ''' <summary>
    ''' Third person singular is the only objective message that lists whom and whomever,
    ''' paralleling who and whoever in the subjective block.
    ''' </summary>
    Public Sub ObjectivePronounThirdPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="Use third person objective (pronoun is the object of the sentence) here (i.e., him, her, it, whom, or whomever).")
    End Sub

    ''' <summary>
    ''' First person plural objective names "us".
    ''' </summary>
    Public Sub ObjectivePronounFirstPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="Use first person objective (pronoun is the object of the sentence) here (i.e., us).")
    End Sub

    ''' <summary>
    ''' The text matches ObjectivePronounSecondPersonsingular word for word.
    ''' </summary>
    Public Sub ObjectivePronounSecondPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="Use second person objective (pronoun is the object of the sentence) here (i.e., you).")
    End Sub

    ''' <summary>
    ''' Third person plural objective names "them".
    ''' </summary>
    Public Sub ObjectivePronounThirdPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="Use third person objective (pronoun is the object of the sentence) here (i.e., them).")
    End Sub

    ''' <summary>
    ''' The possessive-adjective block starts here, for a pronoun that sits before a noun to show
    ''' its owner. The method names in this block are spelled "Adjectiv", and the ribbon finds
    ''' callbacks by name, so they must keep this exact spelling.
    ''' </summary>
    Public Sub PossessiveAdjectivFirstPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="Use a first person possessive pronoun as an adjective (describes the ownership of the object of the sentence) here (i.e., my).")
    End Sub

    ''' <summary>
    ''' The second person message names "your", the same word the plural variant gives.
    ''' </summary>
    Public Sub PossessiveAdjectivSecondPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="Use a second person possessive pronoun as an adjective (describes the ownership of the object of the sentence) here (i.e., your).")
    End Sub

    ''' <summary>
    ''' Third person singular lists his, her, its and whose. Whose is the possessive counterpart of
    ''' who and whom in the earlier blocks.
    ''' </summary>
    Public Sub PossessiveAdjectivThirdPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="Use a third person possessive pronoun as an adjective (describes the ownership of the object of the sentence) here (i.e., his, her, its, or whose).")
    End Sub

    ''' <summary>
    ''' First person plural possessive adjective names "our".
    ''' </summary>
    Public Sub PossessiveAdjectivFirstPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="Use a first person possessive pronoun as an adjective (describes the ownership of the object of the sentence) here (i.e., our).")
    End Sub

    ''' <summary>
    ''' The text is identical to that of PossessiveAdjectivSecondPersonsingular.
    ''' </summary>
    Public Sub PossessiveAdjectivSecondPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="Use a second person possessive pronoun as an adjective (describes the ownership of the object of the sentence) here (i.e., your).")
    End Sub

    ''' <summary>
    ''' Third person plural possessive adjective names "their".
    ''' </summary>
    Public Sub PossessiveAdjectivThirdPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="Use a third person possessive pronoun as an adjective (describes the ownership of the object of the sentence) here (i.e., their).")
    End Sub

    ''' <summary>
    ''' The standalone possessive pronoun block starts here, for a pronoun that replaces both the
    ''' possessive adjective and its noun. This one is named without "Pronoun", unlike its siblings,
    ''' and the ribbon binding depends on that exact name.
    ''' </summary>
    Public Sub PossessiveFirstPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="Use a first person possessive pronoun (takes the place of the possessive adjective and noun) here (i.e., mine).")
    End Sub

    ''' <summary>
    ''' Second person singular standalone possessive names "yours", shared with the plural handler.
    ''' </summary>
    Public Sub PossessivePronounSecondPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="Use a second person possessive pronoun (takes the place of the possessive adjective and noun) here (i.e., yours).")
    End Sub


    ''' <summary>
    ''' The third person singular standalone form lists his and hers only.
    ''' </summary>
    Public Sub PossessivePronounThirdPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="Use a third person possessive pronoun (takes the place of the possessive adjective and noun) here (i.e., his, or hers).")
    End Sub


    ''' <summary>
    ''' The wording of this message describes ownership of an object or prepositional-phrase object,
    ''' instead of repeating the "takes the place of" phrasing used by the other standalone
    ''' possessive messages.
    ''' </summary>
    Public Sub PossessivePronounFirstPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="Use a first person possessive pronoun (describes the ownership of the object of the sentence or prepositional phrase) here (i.e., ours).")
    End Sub

    ''' <summary>
    ''' The text here matches PossessivePronounSecondPersonsingular word for word.
    ''' </summary>
    Public Sub PossessivePronounSecondPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="Use a second person possessive pronoun (takes the place of the possessive adjective and noun) here (i.e., yours).")
    End Sub


    ''' <summary>
    ''' Third person plural standalone possessive names "theirs".
    ''' </summary>
    Public Sub PossessivePronounThirdPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="Use a third person possessive pronoun (takes the place of the possessive adjective and noun) here (i.e., theirs).")
    End Sub

    ''' <summary>
    ''' The reflexive handlers all type the same lead sentence and agreement reminder, and differ
    ''' only in the subject-reflexive pair named in the middle, here I-myself.
    ''' </summary>
    Public Sub ReflexiveFirstPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="Use reflexive pronouns when you want to emphasize that the subject of the sentence does an action to him- or herself. For first person singular use I-myself. The noun and pronoun should be in agreement.")
    End Sub

    ''' <summary>
    ''' Second person singular pairs you with yourself, while the plural handler later pairs it with
    ''' yourselves.
    ''' </summary>
    Public Sub ReflexiveSecondPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="Use reflexive pronouns when you want to emphasize that the subject of the sentence does an action to him- or herself. For second person singular use you-yourself. The noun and pronoun should be in agreement.")
    End Sub

    ''' <summary>
    ''' Third person singular reflexive is split into three buttons by gender. This one gives
    ''' he-himself.
    ''' </summary>
    Public Sub ReflexiveThirdPersonMasculinesingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="Use reflexive pronouns when you want to emphasize that the subject of the sentence does an action to him- or herself. For third person singular use he-himself. The noun and pronoun should be in agreement.")
    End Sub

    ''' <summary>
    ''' The feminine variant gives she-herself.
    ''' </summary>
    Public Sub ReflexiveThirdPersonFemininesingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="Use reflexive pronouns when you want to emphasize that the subject of the sentence does an action to him- or herself. For third person singular use she-herself. The noun and pronoun should be in agreement.")
    End Sub

    ''' <summary>
    ''' The unidentified variant gives it-itself, for antecedents that are neither masculine nor
    ''' feminine.
    ''' </summary>
    Public Sub ReflexiveThirdPersonUnidentifiedsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="Use reflexive pronouns when you want to emphasize that the subject of the sentence does an action to him- or herself. For third person singular use it-itself. The noun and pronoun should be in agreement.")
    End Sub

    ''' <summary>
    ''' First person plural reflexive pairs we with ourselves.
    ''' </summary>
    Public Sub ReflexiveFirstPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="Use reflexive pronouns when you want to emphasize that the subject of the sentence does an action to him- or herself. For first person plural use we-ourselves. The noun and pronoun should be in agreement.")
    End Sub

    ''' <summary>
    ''' Second person plural uses "yourselves", which is the only place this block separates the two
    ''' second person numbers.
    ''' </summary>
    Public Sub ReflexiveSecondPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="Use reflexive pronouns when you want to emphasize that the subject of the sentence does an action to him- or herself. For second person plural use you-yourselves. The noun and pronoun should be in agreement.")
    End Sub

    ''' <summary>
    ''' Third person plural reflexive pairs they with themselves, completing the eight reflexive
    ''' buttons.
    ''' </summary>
    Public Sub ReflexiveThirdPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="Use reflexive pronouns when you want to emphasize that the subject of the sentence does an action to him- or herself. For third person plural use they-themselves. The noun and pronoun should be in agreement.")
    End Sub

    '-----Subject and Verb Agreement-------
    Public Sub SubjectVerbAgreement(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' This handler states only the general rule that subject and verb agree in number, with no
        ' mention of a specific cause.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="The subject and verb of a sentence must agree in number (i.e., singular or plural).")
    End Sub

    ''' <summary>
    ''' This handler extends the general agreement rule with one specific cause: the verb was
    ''' matched to a noun inside an interrupting phrase rather than to the sentence's subject.
    ''' </summary>
    Public Sub SubjectVerbAgreementINteruptingPhrase(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The message also tells the writer to rewrite the sentence, rather than just naming the
        ' rule.
        applicationObject.Selection.TypeText(Text:="The subject and verb of a sentence must agree in number (i.e., singular or plural). Your verb agrees with the noun in the interrupting phrase rather than the subject of the sentence. Rewrite so that the subject and the verb of the sentence agree.")
    End Sub


    '-----Subjects----
    Public Sub SubjectsSubjects(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The message lists the kinds of subject, a noun, an -ing form, a verb phrase or a clause,
        ' each with an example.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="The subject of a sentence must be a noun (e.g., student, I, or a verb with -ing added (e.g., learning), verb phrase (e.g., To err is human.), or clause (e.g., What I like is pizza.).")
    End Sub

    'Complete Subject
    Public Sub CompleteSubject(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The message defines the complete subject as the head noun or pronoun together with all
        ' of its descriptors.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="The complete subject of a sentence includes the noun or pronoun and all of the descriptors of that noun.")
    End Sub

    'Subject Position
    Public Sub SubjectsSubjectPosition(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The word "typically" leaves room for inverted sentences where the subject follows the
        ' verb.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="The subject of a sentence typically appears prior to the main verb or verb phrase.")
    End Sub
    'Compound Subjects
    Public Sub SubjectsCompoundSubjects(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The message explains that a conjunction such as "and" can join nouns into one compound
        ' subject.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="More than one noun can be joined by a conjunction (e.g., and) to form a compound subject.")
    End Sub

    'Unstated Subjects
    Public Sub SubjectsUnstatedSubjects(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The message is aimed at commands, whose subject is implied rather than written out.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="Commands sometimes have an implied subject (i.e., the subject is not spelled out within the sentence).")
    End Sub

    '-----Prepositions------
    Public Sub PrepPrepositions(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The message defines a preposition by its role of linking nouns and pronouns to the rest
        ' of the sentence, adding movement or position detail.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="A preposition is a word that links nouns and pronouns to other phrases in the sentence. These prepositional phrases provide further information (i.e., movement or position) about the subject and verb.")
    End Sub

    'Nouns in Prepositional Phrases
    Public Sub PrepNounsinPrepositionalPhrases(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' This message states an absolute rule, that a noun inside a prepositional phrase is never
        ' the subject. It is useful alongside the agreement comments above.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="Nouns in prepositional phrases are never the subject of the sentence.")
    End Sub

    '-----Verb Forms------
    'Action Verb
    Public Sub ActionVerb(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The verb-form block starts with a general action-verb prompt that, unlike the
        ' linking-verb messages, gives no example words.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="Use an action verb (describes the action the subject performs) here.")
    End Sub

    'Linking Verb (state of being)
    Public Sub verbformsLinkingVerbstateofbeing(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' This linking verb prompt covers state-of-being forms of "be" and lists them exactly.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="Use an linking verb (describes a state of being) here (i.e., am, are, is, was, or were).")
    End Sub

    'Linking Verb (link subject with descriptives)
    Public Sub verbformLinkingVerblinksubjectwithdescriptives(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' This linking verb prompt uses "e.g." and sense or change verbs, so its list is
        ' open-ended rather than complete.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="Use a linking verb (link the subject to descriptive words) here (e.g., a form of act, appear, become, feel, get, look, remain, seem, smell, sound, or taste).")
    End Sub

    '----Helping verb (tense)
    Public Sub verbformHelpingVerbtense(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The helping verb prompt for tense gives examples such as have, had and has been.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="Use a helping verb that communicates tense here (e.g., have, had, has been, etc.).")
    End Sub

    'Helping verb (negative structure)
    Public Sub verbformHelpingVerbnegativestructure(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The negative-structure helping verb prompt pairs auxiliaries with "not".
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="Use a helping verb that communicates negative structure here (e.g., do not, is not, are not, etc.).")
    End Sub

    'Helping verb (question structure)
    Public Sub verbformHelpingVerbquestionstructure(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The question-structure helping verb prompt names do, does and did as the auxiliaries.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Text:="Use a helping verb that communicates question structure here (e.g., do, does, or did).")
    End Sub
End Class
