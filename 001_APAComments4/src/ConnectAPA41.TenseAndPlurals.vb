' Supplies ribbon button handlers that attach a fixed feedback note to whatever the user has
' selected in the Word document. The notes cover verb tense, participles, word usage, and singular
' and plural nouns. Every handler runs the same two steps against the application object's current
' selection: it adds a comment anchored to the selection's range, then types the note text. The
' order matters because adding the comment moves the insertion point into the new comment, so the
' typed text becomes the comment body and does not overwrite the selected document text. No
' handler reads the control argument; it is there only so each method matches the ribbon's button
' callback signature.
Imports Extensibility
Imports System.Runtime.InteropServices
Imports CustomComments
Imports System.Windows.Forms
Imports Microsoft.Office.Interop.Word


Partial Public Class ConnectAPA41
    Implements Extensibility.IDTExtensibility2
    Implements CustomComments.IComments
    Implements Microsoft.Office.Core.IRibbonExtensibility

    ''' <summary>
    ''' Ribbon callback for the present perfect note. Because the control argument is ignored, this
    ''' text is produced whichever button is wired to the method.
    ''' </summary>
    Public Sub PresentPerfecthaveorhas(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'PRESENT PARTICIPLE
        'Present perfect(use has or have)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' TypeText has to come after Comments.Add. At this point the selection sits inside the new
        ' comment, so this sentence becomes the comment body. With the two calls swapped, a
        ' non-empty selection in the document would be replaced by the note, and the comment would
        ' be left empty.
        applicationObject.Selection.TypeText("Use a helping verb (e.g., have) with a past participle to show that something began in the past and affects the present (present perfect tense).")
    End Sub
    ''' <summary>
    ''' Uses the same add-then-type pattern as PresentPerfecthaveorhas; only the typed note differs.
    ''' </summary>
    Public Sub PresentProgressive(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'PRESENT PARTICIPLE
        'Present progressive(use am, are or is)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The single quotes around the time phrases are ordinary characters in a VB string, so
        ' 'this moment' and the others appear in the comment exactly as written.
        applicationObject.Selection.TypeText("Use present progressive tense (indicates that an action is happening now or for a period of time) here. It is associated with words like now or currently and phrases like 'this moment', 'this week', 'this month', or 'this year'.")
    End Sub
    ''' <summary>
    ''' Works as the counterpart to PresentProgressive. That note asks for the progressive, while
    ''' this one tells the writer to drop it for habitual actions and use present tense.
    ''' </summary>
    Public Sub Progressiveonaregularbasis(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'PRESENT PARTICIPLE
        'Progressive on regular basis
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Present progressive tense is intended for use when an action is ongoing. Do not use it for situations where something occurs on a regular basis. Use present tense.")
    End Sub
    ''' <summary>
    ''' Gives the general -ing rule. The handlers that follow (endine, vowelconsvowel, endsinie and
    ''' the stressed and unstressed variants) give the spelling cases that change this base rule.
    ''' </summary>
    Public Sub AddingforPresentParticiples(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'PRESENT PARTICIPLE
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Add an -ing to the base form of the word to form the present participle.")
    End Sub
    ''' <summary>
    ''' Covers verbs ending in -e. The example make-making shows the final e dropped before -ing is
    ''' added.
    ''' </summary>
    Public Sub endine(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'PRESENT PARTICIPLE
        'end ine
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("If the regular verb ends in -e remove the -e and add -ing to from the present participle (e.g., make-making).")
    End Sub
    ''' <summary>
    ''' Covers one-syllable doubling, illustrated with run-running, where the n is doubled.
    ''' Two-syllable verbs are handled separately by the stressed and unstressed handlers below.
    ''' </summary>
    Public Sub vowelconsvowel(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'PRESENT PARTICIPLE
        'vowel consonant vowel
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("If the regular verb ends in consonant-vowel-consonant combination double the last consonant and add -ing to form the present participle (e.g., run-running).")
    End Sub
    ''' <summary>
    ''' Covers verbs ending in -ie. In the example die-dying, "ie" is removed and "ying" added, so
    ''' the result keeps the d and gains y before -ing.
    ''' </summary>
    Public Sub endsinie(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'PRESENT PARTICIPLE
        'end in ie
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("If the regular verb ends in -ie remove the -ie and add -ying to from the present participle (e.g., die-dying).")
    End Sub
    ''' <summary>
    ''' Covers a stressed final syllable: refer-referring doubles the r. Compare
    ''' vowelconsvowelunstressed, where visit-visiting keeps a single t.
    ''' </summary>
    Public Sub vowelconsvowelstressed(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'PRESENT PARTICIPLE
        'vowel consonant vowel stressed
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("If the regular verb of two or more syllables ends in a stressed consonant-vowel-consonant combination double the last consonant and add -ing to form the present participle (e.g., refer-referring).")
    End Sub
    ''' <summary>
    ''' Covers the unstressed two-syllable case. No consonant is doubled, so only -ing is appended
    ''' to the base form.
    ''' </summary>
    Public Sub vowelconsvowelunstressed(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'PRESENT PARTICIPLE
        'vowel consonant vowel unstressed
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("If the regular verb of two or more syllables ends in an unstressed consonant-vowel-consonant combination add -ing to form the present participle (e.g., visit-visiting).")
    End Sub
    ''' <summary>
    ''' The example "has been riding" matches the "riding" examples used by PastTensePastProgressive
    ''' and FutureProgressive, so the three progressive notes read as a set.
    ''' </summary>
    Public Sub PresentPerfectProgressive(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'PRESENT PARTICIPLE
        'present perfect progressive
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use present perfect progressive tense to indicate that an action has been in progress and continues to continue at present (e.g., has been riding).")
    End Sub
    ''' <summary>
    ''' The typed sentence adds a parenthetical to the label above, naming the if clause as the
    ''' conditional clause.
    ''' </summary>
    Public Sub PresentorPossibleFuture(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'PRESENT PARTICIPLE
        'If your if clause verb form is in the present tense then your dependent clause must be in the present or future tense.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("If your if clause (conditional clause) verb form is in the present tense then your dependent clause must be in the present or future tense.")
    End Sub
    ''' <summary>
    ''' The ellipsis after "fly" is a single Unicode character in the string, and it is typed into
    ''' the comment unchanged.
    ''' </summary>
    Public Sub UnlikelyPresent(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'PRESENT PARTICIPLE
        'Unlikely Present
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("If the present conditional phrase is unlikely (e.g., If I could fly…) you should use would (to express a condition) or could (to express a possibility) preceding the dependent clause verb.")
    End Sub
    ''' <summary>
    ''' Types only a short instruction with no rule or example, unlike the detailed past tense
    ''' handlers that follow it.
    ''' </summary>
    Public Sub UsePastTense(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'PARTICIPLES / PAST / PAST
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use past tense.")
    End Sub
    Public Sub PastTenseAdded(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'PARTICIPLES / PAST
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The string starts with a space, so the comment body begins with a blank before "For".
        ' PastTensewas and PastTensePastPerfectTense start the same way, while PastTensewere does
        ' not.
        applicationObject.Selection.TypeText(" For simple past tense all verbs only have a single form. Add -ed to the end of the verb.")
    End Sub
    Public Sub PastTensewas(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'PARTICIPLES / PAST
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Handles the singular form. The closing period falls inside the quotes, so the comment
        ' ends with 'was.' as one quoted token.
        applicationObject.Selection.TypeText(" For the singular simple past tense form of be use 'was.'")
    End Sub
    ''' <summary>
    ''' Plural counterpart to PastTensewas, with the same sentence shape and 'were.' in place of
    ''' 'was.'.
    ''' </summary>
    Public Sub PastTensewere(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'PARTICIPLES / PAST
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("For the plural simple past tense form of be use 'were.'")
    End Sub
    ''' <summary>
    ''' Describes question formation: "did" goes before the subject and the verb returns to its base
    ''' form.
    ''' </summary>
    Public Sub PastTenseQuestions(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'PARTICIPLES / PAST
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use 'did' before the subject and change the verb to its base form to create a past tense question.")
    End Sub
    ''' <summary>
    ''' The note combines two separate points: the had plus -ed form, and subject-verb agreement.
    ''' FutureTense reuses the same agreement sentence but places it first.
    ''' </summary>
    Public Sub PastTensePastPerfectTense(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'PARTICIPLES PARTICIPLES / PAST / PAST PERFECT TENSE
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(" For past perfect tense use the standard verb with an ending of -ed preceded by the word 'had.' The subject and verb of a sentence must agree in number (i.e., singular or plural).")
    End Sub
    ''' <summary>
    ''' Completes the conditional set with PresentorPossibleFuture and UnlikelyPresent. This one
    ''' covers the past case, with past perfect in the if clause and "would have" in the dependent
    ''' clause.
    ''' </summary>
    Public Sub PastTenseImpossiblePast(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'PARTICIPLES PARTICIPLES / PAST / PAST PERFECT TENSE / IMPOSSIBLE PAST 
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("In order to use impossible past conditional verb form use past perfect tense (e.g., If you had asked me . . .) in the if clause use a past participle preceded by would have in the dependent clause.")
    End Sub
    ''' <summary>
    ''' Uses "was riding" as its example, matching the present and future progressive notes.
    ''' </summary>
    Public Sub PastTensePastProgressive(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'PARTICIPLES PARTICIPLES / PAST / PAST PROGRESSIVE
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use past progressive tense to indicate that an action was taken at a time in the past (e.g., was riding).")
    End Sub
    ''' <summary>
    ''' Unlike its neighbours, this handler has no category label. It still follows the same
    ''' add-then-type order, so the text lands in the new comment.
    ''' </summary>
    Public Sub PastTenseNeedHelpingVerb(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Points to a missing auxiliary before a past participle. PresentPerfecthaveorhas uses the
        ' same example auxiliary, have.
        applicationObject.Selection.TypeText("The verb form in use (i.e., past participle) needs a helping verb (e.g., have).")
    End Sub
    ''' <summary>
    ''' Lists four modal uses (ability, obligation, possibility, advice), each with its own example
    ''' inside the parentheses.
    ''' </summary>
    Public Sub PastTenseModalVerbFormsPast(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'PARTICIPLES PARTICIPLES / PAST / MODAL VERB FORMS (PAST)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use a modal helping verb (indicates ability (e.g., could), obligation (e.g., had to), possibility (e.g., might have), or advice (e.g., should have) here.")
    End Sub
    ''' <summary>
    ''' Future counterpart of UsePastTense: a short instruction with no rule or example.
    ''' </summary>
    Public Sub UseFutureTense(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'PARTICIPLES / FUTURE
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use future tense.")
    End Sub
    ''' <summary>
    ''' Puts the agreement sentence before the "will" rule, the reverse of the order used in
    ''' PastTensePastPerfectTense.
    ''' </summary>
    Public Sub FutureTense(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'PARTICIPLES PARTICIPLES / PAST / FUTURE TENSE
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The subject and verb of a sentence must agree in number (i.e., singular or plural). For future tense use the standard verb form preceded by the word 'will.'")
    End Sub
    ''' <summary>
    ''' Third of the progressive notes, using "will be riding" as its example.
    ''' </summary>
    Public Sub FutureProgressive(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'PARTICIPLES PARTICIPLES / PAST / FUTURE PROGRESSIVE
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use future progressive tense to indicate that an action will be in progress in the future (e.g., will be riding).")
    End Sub
    ''' <summary>
    ''' Starts the usage group. Each note in this group is a single sentence about word choice and
    ''' does not suggest a replacement.
    ''' </summary>
    Public Sub Spelling(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' MISC. / USAGE / SPELLING 
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("This word is misspelled.")
    End Sub
    ''' <summary>
    ''' Paired with EditTwoWords: this one asks for a compound to be joined, and the other asks for
    ''' it to be split.
    ''' </summary>
    Public Sub EditOneWord(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' MISC. / USAGE / EDIT ONE WORD
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("This should be one word.")
    End Sub
    ''' <summary>
    ''' Opposite of EditOneWord; both comments simply anchor to whatever span the user selected.
    ''' </summary>
    Public Sub EditTwoWords(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'MISC. / USAGE / EDIT TWO WORDS
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("This should be two words.")
    End Sub
    Public Sub WrongWord(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' MISC. / USAGE / WRONG WORD
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The apostrophe in isn’t is a typographic character in the source string, and it is typed
        ' into the comment as that character.
        applicationObject.Selection.TypeText("Based on the context of the sentence, this isn’t the right word.")
    End Sub
    Public Sub BetterWord(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' MISC. / USAGE / BETTER WORD
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Differs from WrongWord in that the selected word fits the context but could be clearer
        ' or more effective.
        applicationObject.Selection.TypeText("Choose a better word to more clearly or effectively convey this point.")
    End Sub
    Public Sub FamiliarWord(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' MISC. / USAGE / FAMILIAR WORD
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' A longer advisory note with no instruction to change the selected text.
        applicationObject.Selection.TypeText("Using words with which you are familiar will strengthen your writing and make it easier for your reader to understand.")
    End Sub
    ''' <summary>
    ''' Starts the noun group. This note and PluralPlural are the two plain singular and plural
    ''' requests; the rest give article, quantifier or spelling rules.
    ''' </summary>
    Public Sub SingularSingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' NOUNS / SINGULAR AND PLURAL NOUNS / SINGULAR
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The word should be singular.")
    End Sub
    Public Sub Singulara(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' NOUNS / SINGULAR AND PLURAL NOUNS / SINGULAR "a"
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' In a VB string only double quotes are escaped by doubling, so each pair of apostrophes
        ' here is typed as two apostrophe characters, giving ''a'' in the comment. The same holds
        ' for every handler below that quotes a word this way.
        applicationObject.Selection.TypeText("Use ''a'' in front of singular count nouns that begin with a consonant except when a word begins with a silent ''h'' (then use ''an'' ).")
    End Sub
    Public Sub Singularan(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' NOUNS / SINGULAR AND PLURAL NOUNS / SINGULAR "an"
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Paired with Singulara. Its example "union" shows a vowel spelling that takes "a" because
        ' it begins with a "you" sound.
        applicationObject.Selection.TypeText("Use ''an'' in front of singular count nouns that begin with a vowel except when the word begins with a ''u'' and sounds like you (e.g., union (then use ''a'' ).")
    End Sub
    ''' <summary>
    ''' Covers the definite article for specific references. Singularnothe covers the opposite case.
    ''' </summary>
    Public Sub Singularthe(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' NOUNS SINGULAR AND PLURAL NOUNS / SINGULAR "the"
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use ''the'' in front of nouns that refer to a specific person, place, or thing.")
    End Sub
    ''' <summary>
    ''' The example puts THE in capitals so the wrong article stands out inside the comment.
    ''' </summary>
    Public Sub Singularnothe(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' NOUNS SINGULAR AND PLURAL NOUNS / SINGULAR "No the"
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Do not use ''the'' when referring to certain types of things (I am going to play baseball rather than I am going to play THE baseball).")
    End Sub
    ''' <summary>
    ''' Goes with Singularlittle for noncount nouns. Pluralmany and Pluralfew give the count-noun
    ''' equivalents.
    ''' </summary>
    Public Sub Singularmuch(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' NOUNS SINGULAR AND PLURAL NOUNS / SINGULAR "much"
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use ''much'' with noncount nouns (e.g., much money).")
    End Sub
    ''' <summary>
    ''' Uses "little education" as a noncount example, parallel to "much money" in Singularmuch.
    ''' </summary>
    Public Sub Singularlittle(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' NOUNS SINGULAR AND PLURAL NOUNS / SINGULAR "little"
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use ''little'' with noncount nouns (e.g., little education).")
    End Sub
    ''' <summary>
    ''' Near-versus-distant pair with Singularthat. Pluralthese and Pluralthose repeat the same
    ''' wording for plural nouns.
    ''' </summary>
    Public Sub Singularthis(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' NOUNS SINGULAR AND PLURAL NOUNS / SINGULAR "this"
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use ''this'' in front of singular nouns that are close in proximity (time or space) to the speaker.")
    End Sub
    ''' <summary>
    ''' Wording matches Singularthis, except for "distant" in place of "close".
    ''' </summary>
    Public Sub Singularthat(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' NOUNS SINGULAR AND PLURAL NOUNS / SINGULAR "that"
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use ''that'' in front of singular nouns that are distant in proximity (time or space) to the speaker.")
    End Sub
    ''' <summary>
    ''' Plural counterpart of SingularSingular: a one-sentence request with no rule attached.
    ''' </summary>
    Public Sub PluralPlural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' NOUNS SINGULAR AND PLURAL NOUNS / PLURAL 
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The word should be plural.")
    End Sub
    ''' <summary>
    ''' Goes with Pluralfew; both pair a quantifier with a count-noun example.
    ''' </summary>
    Public Sub Pluralmany(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' NOUNS SINGULAR AND PLURAL NOUNS / PLURAL "many" 
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use ''many'' with count nouns (e.g., many dogs).")
    End Sub
    ''' <summary>
    ''' Uses "few reasons" as its count-noun example.
    ''' </summary>
    Public Sub Pluralfew(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' NOUNS SINGULAR AND PLURAL NOUNS / PLURAL "few" 
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use ''few'' with count nouns (e.g., few reasons).")
    End Sub
    ''' <summary>
    ''' Plural form of Singularthis, with the same proximity wording.
    ''' </summary>
    Public Sub Pluralthese(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' NOUNS SINGULAR AND PLURAL NOUNS / PLURAL "these"
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use ''these'' in front of plural nouns that are close in proximity (time or space) to the speaker.")
    End Sub
    ''' <summary>
    ''' Plural form of Singularthat, with the same proximity wording.
    ''' </summary>
    Public Sub Pluralthose(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' NOUNS SINGULAR AND PLURAL NOUNS / PLURAL "those"
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use ''those'' in front of plural nouns that are distant in proximity (time or space) to the speaker.") 
    End Sub
    ''' <summary>
    ''' Starts the plural spelling rules. This one lists the five endings (-s, -x, -ch, -sh, -z)
    ''' that take -es.
    ''' </summary>
    Public Sub Addes(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' NOUNS SINGULAR AND PLURAL NOUNS / PLURAL "add -es"
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Add -es to create the plural form of nouns that end in -s, -x, -ch, -sh, or -z.")
    End Sub
    ''' <summary>
    ''' Says "some nouns" because the -f or -fe to -ves change does not apply to every such noun; no
    ''' example is given.
    ''' </summary>
    Public Sub Endinforfeves(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' NOUNS SINGULAR AND PLURAL NOUNS / PLURAL "ending in f or fe add -ves"
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("For some nouns that end in -f or -fe remove the ending (-f or -fe) and add -ves to create the plural form of the word.")
    End Sub
    ''' <summary>
    ''' Also limited to "some nouns", since not every noun ending in -o takes -es.
    ''' </summary>
    Public Sub Endinoes(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' NOUNS SINGULAR AND PLURAL NOUNS / PLURAL "ending in o add -es"
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("For some nouns that end in -o, you have to add -es to create the plural form of the word.")
    End Sub
    ''' <summary>
    ''' Replaces -ix or -ex with -ices. The comment gives the rule without an example word.
    ''' </summary>
    Public Sub Endinixorex(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' NOUNS SINGULAR AND PLURAL NOUNS / PLURAL "ending in ex or ix add -ices"
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("For some nouns that end in -ix or -ex remove the ending and add -ices to create the plural form of the word.")
    End Sub
    ''' <summary>
    ''' Replaces the -is ending with -es, for example turning a final "is" into "es".
    ''' </summary>
    Public Sub Endinises(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' NOUNS SINGULAR AND PLURAL NOUNS / PLURAL "ending in is add -es"
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("For some nouns that end in -is remove the ending and add -es to create the plural form of the word.")
    End Sub
    ''' <summary>
    ''' Last handler in the group. It adds e after the final a rather than removing an ending,
    ''' unlike the three rules before it.
    ''' </summary>
    Public Sub Endinae(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' NOUNS SINGULAR AND PLURAL NOUNS / PLURAL "ending in a add -e"
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("For some nouns that end in -a add an e to create the plural form of the word.")
    End Sub
    
End Class
