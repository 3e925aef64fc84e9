' Supplies Word ribbon button handlers that each put a fixed piece of writing feedback onto the
' document as a Word comment. Every handler takes the Range of the current selection through
' applicationObject and passes it, with a hard-coded message, to Comments.Add. The comment is
' therefore anchored to whatever the reviewer has highlighted. The handlers share no state beyond
' that application object and need no call order, so they can run in any sequence and any number
' of times. The messages cover page layout, voice, verb tense, participle spelling, word choice,
' determiners and noun plurals.
Imports Extensibility
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Core
Imports Word = Microsoft.Office.Interop.Word
Imports CustomComments


Partial Public Class ConnectAPA41
    Implements Extensibility.IDTExtensibility2
    Implements IRibbonExtensibility
    Implements CustomComments.IComments

    ''' <summary>
    ''' This is a ribbon onAction callback. The IRibbonControl argument identifies the clicked
    ''' button but is never read, so each message needs its own Sub and its own button. The ribbon
    ''' finds callbacks by name, so renaming this Sub or any Sub below must be matched in the
    ''' onAction attribute of the ribbon markup, or the button stops doing anything.
    ''' </summary>
    Public Sub EditCaret2(ByVal control As IRibbonControl)
        ' Selection.Range is read at the moment of the click, so the comment lands on whatever is
        ' highlighted then. No check is made for an existing comment, so clicking the same button
        ' twice adds two identical comments.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use a caret here.")
    End Sub

    ''' <summary>
    ''' LineIndent, ParagraphIndent and QuoteIndent differ only in the noun in their message. None
    ''' of them inspects the selection, so the reviewer must highlight the matching unit for the
    ''' advice to make sense.
    ''' </summary>
    Public Sub LineIndent(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Indent this line.")
    End Sub

    Public Sub ParagraphIndent(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Indent this paragraph.")
    End Sub

    Public Sub QuoteIndent(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Indent this quote.")
    End Sub

    ''' <summary>
    ''' Single and double spacing are separate callbacks with opposite messages. Nothing reads the
    ''' actual paragraph format, so either one can be applied to any text.
    ''' </summary>
    Public Sub SingleLineSpacing(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "This section of text should be single-spaced.")
    End Sub

    Public Sub DoubleLineSpacing(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "This section of text should be double-spaced.")
    End Sub

    ''' <summary>
    ''' Once added, a message becomes part of the reviewed document. Editing a string here therefore
    ''' changes only comments created afterwards, not comments already saved in documents.
    ''' </summary>
    Public Sub InsertLine(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Insert a line here.")
    End Sub

    Public Sub Removeextraline(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "There is an unnecessary line here; delete it.")
    End Sub

    ''' <summary>
    ''' This message and the ReReadSpacing message point the writer back to the assignment
    ''' instructions instead of naming a spot. They still anchor to the selection, so the reviewer
    ''' decides where the general remark appears.
    ''' </summary>
    Public Sub IncorrectMargins(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Your margins appear to be incorrect. Please re-read the assignment instructions to correct this error.")
    End Sub

    Public Sub ReReadSpacing(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Your line spacing appears to be incorrect. Please re-read the assignment instructions to correct this error.")
    End Sub

    ''' <summary>
    ''' ActiveVoice asks for active voice, while each of the four callbacks after it justifies
    ''' passive voice for a different reason. The reviewer picks whichever fits the sentence; the
    ''' code itself applies no grammar rule.
    ''' </summary>
    Public Sub ActiveVoice(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use verbs in the active rather than passive voice.")
    End Sub

    Public Sub DrawAttention(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "In this instance, use passive voice to draw attention to the object of the sentence.")
    End Sub

    Public Sub AvoidNaming(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use passive voice to avoid naming the actor in this sentence.")
    End Sub

    Public Sub Continuity(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use of passive voice here will help maintain the continuity of the passage.")
    End Sub

    Public Sub EmphasizeReceiver(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use passive voice to emphasize the receiver of the action. Place the receiver of the action in the subject position of the sentence.")
    End Sub

    ''' <summary>
    ''' Verb tense feedback starts here. The broad instructions (consistent tense, present tense)
    ''' come first, followed by specific present-tense forms.
    ''' </summary>
    Public Sub UseConsistentTense(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use consistent verb tense throughout this passage.")
    End Sub

    Public Sub UsePresentTense(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use present tense.")
    End Sub

    Public Sub PresentPerfecthaveorhas(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use a helping verb (e.g., have) with a past participle to show that something began in the past and affects the present (present perfect tense).")
    End Sub

    Public Sub PresentProgressive(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use present progressive tense (indicates that an action is happening now or for a period of time) here. It is associated with words like now or currently and phrases like 'this moment', 'this week', 'this month', or 'this year'.")
    End Sub

    Public Sub Progressiveonaregularbasis(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Present progressive tense is intended for use when an action is ongoing. Do not use it for situations where something occurs on a regular basis. Use present tense.")
    End Sub

    ''' <summary>
    ''' Present participle spelling rules begin here. These Sub names are lowercase or run together,
    ''' such as vowelconsvowel, and must stay exactly as written because the ribbon binds to the
    ''' name, not to the message.
    ''' </summary>
    Public Sub AddingforPresentParticiples(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Add an -ing to the base form of the word to form the present participle.")
    End Sub

    ''' <summary>
    ''' This rule and the -ie and consonant-vowel-consonant rules after it each carry one example
    ''' word pair. The stressed and unstressed variants that follow differ only in syllable stress
    ''' and in whether the consonant is doubled.
    ''' </summary>
    Public Sub endine(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "If the regular verb ends in -e remove the -e and add -ing to from the present participle (e.g., make-making).")
    End Sub

    Public Sub vowelconsvowel(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "If the regular verb ends in consonant-vowel-consonant combination double the last consonant and add -ing to form the present participle (e.g., run-running).")
    End Sub

    Public Sub endsinie(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "If the regular verb ends in -ie remove the -ie and add -ying to from the present participle (e.g., die-dying).")
    End Sub

    Public Sub vowelconsvowelstressed(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "If the regular verb of two or more syllables ends in a stressed consonant-vowel-consonant combination double the last consonant and add -ing to form the present participle (e.g., refer-referring).")
    End Sub

    Public Sub vowelconsvowelunstressed(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "If the regular verb of two or more syllables ends in an unstressed consonant-vowel-consonant combination add -ing to form the present participle (e.g., visit-visiting). ")
    End Sub

    Public Sub PresentPerfectProgressive(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use present perfect progressive tense to indicate that an action has been in progress and continues to continue at present (e.g., has been riding).")
    End Sub

    ''' <summary>
    ''' This is conditional-clause feedback for present-tense if clauses. The impossible past
    ''' conditional is handled separately by PastTenseImpossiblePast further down.
    ''' </summary>
    Public Sub PresentorPossibleFuture(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "If your if clause (conditional clause) verb form is in the present tense then your dependent clause must be in the present or future tense. ")
    End Sub

    Public Sub UnlikelyPresent(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "If the present conditional phrase is unlikely (e.g., If I could fly…) you should use would (to express a condition) or could (to express a possibility) preceding the dependent clause verb.")
    End Sub

    ''' <summary>
    ''' The past tense group starts here. A general instruction comes first, then rules for -ed
    ''' forms, was and were, questions, past perfect, past progressive, helping verbs and modal
    ''' verbs.
    ''' </summary>
    Public Sub UsePastTense(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use past tense.")
    End Sub

    Public Sub PastTenseAdded(ByVal control As IRibbonControl)
        ' Comments.Add receives this string as is, so the leading space here is stored in the
        ' comment text. The same applies to PastTensewas and PastTensePastPerfectTense.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, " For simple past tense all verbs only have a single form. Add -ed to the end of the verb.")
    End Sub

    Public Sub PastTensewas(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, " For the singular simple past tense form of be use 'was.'")
    End Sub

    Public Sub PastTensewere(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For the plural simple past tense form of be use 'were.'")
    End Sub

    Public Sub PastTenseQuestions(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use 'did' before the subject and change the verb to its base form to create a past tense question.")
    End Sub

    ''' <summary>
    ''' This message, like FutureTense, adds a subject-verb agreement reminder to the tense rule. A
    ''' reviewer using it does not need a separate agreement comment.
    ''' </summary>
    Public Sub PastTensePastPerfectTense(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, " For past perfect tense use the standard verb with an ending of -ed preceded by the word 'had.' The subject and verb of a sentence must agree in number (i.e., singular or plural).")
    End Sub

    Public Sub PastTenseImpossiblePast(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "In order to use impossible past conditional verb form use past perfect tense (e.g., If you had asked me . . .) in the if clause use a past participle preceded by would have in the dependent clause.")
    End Sub

    Public Sub PastTensePastProgressive(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use past progressive tense to indicate that an action was taken at a time in the past (e.g., was riding).")
    End Sub

    Public Sub PastTenseNeedHelpingVerb(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The verb form in use (i.e., past participle) needs a helping verb (e.g., have).")
    End Sub

    Public Sub PastTenseModalVerbFormsPast(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use a modal helping verb (indicates ability (e.g., could), obligation (e.g., had to), possibility (e.g., might have), or advice (e.g., should have) here.")
    End Sub

    ''' <summary>
    ''' The future tense group follows the order of the past tense group: the general instruction,
    ''' the will form, then the progressive.
    ''' </summary>
    Public Sub UseFutureTense(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use future tense.")
    End Sub

    Public Sub FutureTense(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The subject and verb of a sentence must agree in number (i.e., singular or plural). For future tense use the standard verb form preceded by the word 'will.'")
    End Sub

    Public Sub FutureProgressive(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use future progressive tense to indicate that an action will be in progress in the future (e.g., will be riding).")
    End Sub

    ''' <summary>
    ''' These callbacks cover spelling, word boundaries and word choice. None of them looks at the
    ''' selected word, so the reviewer must highlight the exact term the message refers to.
    ''' </summary>
    Public Sub Spelling(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "This word is misspelled.")
    End Sub

    Public Sub EditOneWord(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "This should be one word.")
    End Sub

    Public Sub EditTwoWords(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "This should be two words.")
    End Sub

    Public Sub WrongWord(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Based on the context of the sentence, this isn’t the right word.")
    End Sub

    Public Sub BetterWord(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Choose a better word to more clearly or effectively convey this point.")
    End Sub

    Public Sub FamiliarWord(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Using words with which you are familiar will strengthen your writing and make it easier for your reader to understand.")
    End Sub

    ''' <summary>
    ''' Singular-noun feedback starts here. The general instruction comes first, followed by the
    ''' determiners used with singular or noncount nouns.
    ''' </summary>
    Public Sub SingularSingular(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The word should be singular.")
    End Sub

    Public Sub Singulara(ByVal control As IRibbonControl)
        ' VB strings escape only double quotes, so each pair of apostrophes here stays literal.
        ' The comment shows two apostrophes on each side of the quoted word, and the same holds in
        ' every message below that uses them.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use ''a'' in front of singular count nouns that begin with a consonant except when a word begins with a silent ''h'' (then use ''an'' ).")
    End Sub

    Public Sub Singularan(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use ''an'' in front of singular count nouns that begin with a vowel except when the word begins with a ''u'' and sounds like you (e.g., union (then use ''a'' ).")
    End Sub

    Public Sub Singularthe(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use ''the'' in front of nouns that refer to a specific person, place, or thing. ")
    End Sub

    Public Sub Singularnothe(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Do not use ''the'' when referring to certain types of things (I am going to play baseball rather than I am going to play THE baseball).")
    End Sub

    Public Sub Singularmuch(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use ''much'' with noncount nouns (e.g., much money).")
    End Sub

    Public Sub Singularlittle(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use ''little'' with noncount nouns (e.g., little education).")
    End Sub

    Public Sub Singularthis(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use ''this'' in front of singular nouns that are close in proximity (time or space) to the speaker. ")
    End Sub

    Public Sub Singularthat(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use ''that'' in front of singular nouns that are distant in proximity (time or space) to the speaker. ")
    End Sub

    ''' <summary>
    ''' Plural-noun feedback mirrors the singular group: many and few pair with much and little, and
    ''' these and those pair with this and that.
    ''' </summary>
    Public Sub PluralPlural(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The word should be plural.")
    End Sub

    Public Sub Pluralmany(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use ''many'' with count nouns (e.g., many dogs).")
    End Sub

    Public Sub Pluralfew(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use ''few'' with count nouns (e.g., few reasons).")
    End Sub

    Public Sub Pluralthese(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use ''these'' in front of plural nouns that are close in proximity (time or space) to the speaker. ")
    End Sub

    Public Sub Pluralthose(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use ''those'' in front of plural nouns that are distant in proximity (time or space) to the speaker. ")
    End Sub

    ''' <summary>
    ''' The class ends with plural spelling rules for noun endings. To add a new feedback message,
    ''' write a Sub taking an IRibbonControl that passes Selection.Range and a fixed string to
    ''' Comments.Add, and add a ribbon button whose onAction names it.
    ''' </summary>
    Public Sub Addes(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Add -es to create the plural form of nouns that end in -s, -x, -ch, -sh, or -z.")
    End Sub

    Public Sub Endinforfeves(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For some nouns that end in -f or -fe remove the ending (-f or -fe) and add -ves to create the plural form of the word.")
    End Sub

    Public Sub Endinoes(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For some nouns that end in -o, you have to add -es to create the plural form of the word.")
    End Sub

End Class
