' Adds fixed-text Word comments about common usage errors and pronoun agreement to whatever text
' the user has selected. Each public Sub has the signature Office uses for ribbon onAction
' callbacks, and each does the same one thing. It reads applicationObject.Selection twice, once
' for its Comments collection and once for its Range, and passes that range with a literal message
' to Comments.Add. The handlers share no state apart from applicationObject, so they can be called
' in any order or more than once. The Implements clauses in this part merge with those of the
' class's other parts, and this part adds only the handlers.
Imports Extensibility
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop
Imports CustomComments
Imports System.Resources

Partial Public Class ConnectAPA41
    Implements Extensibility.IDTExtensibility2
    Implements IRibbonExtensibility
    Implements CustomComments.IComments

#Region "Learning Objective 2e common usage errors"

    'Grammar
    'Nouns ending in -ix or -ex
    Public Sub Endinixorex(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Every handler below follows the same pattern: take the comments collection and range
        ' of the current selection, then add one comment with fixed text. Nothing checks that
        ' text is selected or that a comment already exists. Clicking twice on the same text
        ' leaves two identical comments.
        ' Selection.Range returns a Range for the selection as it is now. The comment stays
        ' anchored to this span even if the selection moves before Add runs.
        ' No Try block surrounds this call. A COMException from Word leaves the sub, and no
        ' comment is made.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For some nouns that end in -ix or -ex remove the ending and add -ices to create the plural form of the word.")
    End Sub

    'Nouns ending in -is
    Public Sub Endinises(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Comments.Add returns the new Comment object, but it is not kept. Nothing after this call
        ' can reach or edit the comment through this handler.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For some nouns that end in -is remove the ending and add -es to create the plural form of the word.")
    End Sub


    'Nouns ending in -a
    Public Sub Endinae(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The message is a literal compiled into the handler. Changing the wording means editing
        ' this string, and comments already saved in documents keep their old text.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For some nouns that end in -a add an e to create the plural form of the word.")
    End Sub

    'Nouns ending in -us
    Public Sub Endinusi(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Each plural-ending rule (-us, -um, -on and so on) has its own Sub so a separate control
        ' can point at it. The handlers differ only in their literal.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For some nouns that end in -us remove the ending and add -i to create the plural form of the word.")
    End Sub


    'Nouns ending in -um
    Public Sub Endinuma(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The literal is stored as the comment body exactly as written, so the hyphen before an
        ' ending such as -um appears in the document as typed.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For some nouns that end in -um remove the ending and add -a to create the plural form of the word.")
    End Sub


    'Nouns ending in -on
    Public Sub Endinona(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The comment spans the whole selection. The code never searches the selected text for an
        ' -on ending or narrows the anchor to one word.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For some nouns that end in -on remove the ending and add -a to create the plural form of the word.")
    End Sub

    'Change in noun sound
    Public Sub PluralNounSound(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For some nouns, you have to change the noun sound to create the plural form of the word.")
    End Sub

    'Plural the same as singular
    Public Sub PluralSameSame(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Nothing checks whether the selected noun actually fits the rule. The user decides which
        ' button applies, and the text is added either way.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For some nouns, the plural form and the singular form are identical.")
    End Sub


    ' Only occurs in plural form
    Public Sub PluralOnlyPlural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Some nouns only occur in the plural form.")
    End Sub


    ' Can only be pluralized when used to refer to types, varieties, or amounts
    Public Sub PluralNoncountNouns(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' No language or locale is checked, so this English message goes unchanged into a document
        ' in any language.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Noncount (abstract) nouns must be referred to in types, varieties, or amounts to use the plural form.")
    End Sub


    ' Should use plural form of noun (with or without 's), but not plural possessive
    Public Sub Posessive(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' If ribbon markup names this callback, its onAction string must match the method name
        ' exactly as spelled here. Renaming the Sub breaks that binding.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use the possessive noun form.")
    End Sub


    ' Only use apostrophe to show possession (Its, not It's; Hers, not She's)
    Public Sub NoApostrphe(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "An apostrophe is used to make a word possessive; this word should not have an apostrophe.")
    End Sub


    '  There, their, they’re
    Public Sub ThereTheirTheyre(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' A single quote has no special meaning inside a VB string. Each '' pair is written into
        ' the comment as two apostrophe characters, while 'they are' keeps single ones.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "''There'' refers to a place or direction (there was a dog crossing the road). ''Their'' is a plural possessive pronoun. ''They're'' is the contraction for 'they are'.")
    End Sub


    '  Who’s, whose
    Public Sub WhosWhose(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The doubled apostrophes around Who's and Whose and the single apostrophe inside Who's
        ' are all kept exactly as they appear in the literal.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "''Who's'' is the contraction for who is. ''Whose'' is possessive that permits the reference to things as well as people.")
    End Sub


    '  You’re, your
    Public Sub YoureYour(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "''You're'' is the contraction for you are. ''Your'' is the possessive form of you.")
    End Sub


    ' It’s, its, its’
    Public Sub ItsItsIts(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The spaces inside '' Its'' are part of the literal, so the comment shows them as typed.
        ' The third form ends with three apostrophes before "is not a word".
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "''It's'' means it is. '' Its'' is a possessive pronoun, like my or hers. '' Its''' is not a word.")
    End Sub

    'Affect
    Public Sub AffectEffect(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Most of the time, ''affect'' is a verb and ''effect'' is a noun. Exceptions are rare.")
    End Sub


    '  Can, could
    Public Sub CanCould(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The literal ends with a space, and that space is passed to Comments.Add with the rest of
        ' the text.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "''Could'' is used to express uncertainty of ability or commitment. ''Can'' is used to express confidence of ability. ")
    End Sub


    ' Can, may
    Public Sub CanMay(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "''Can'' is used to express confidence of ability or in casual language a request for permission. ''May'' is used to express the probability of ability or event or a request for permission in formal writing. ")
    End Sub


    ' Who, that, which
    Public Sub WhoThatWhich(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "''Who'' refers to a person, ''that'' and ''which'' refer to an animal or a thing.")
    End Sub


    '  Who, whom
    Public Sub WhoWhom(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Parentheses and abbreviations such as e.g. are plain characters in the literal. The
        ' comment carries no formatting, so nothing in it appears italic or bold.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "''Whom'' is used when the sentence refers to a person as a him or her (e.g., object of a preposition or a transitive verb), ''who'' is used when the sentence refers to a person as a he or she (i.e., everywhere you do not use ''whom.''")
    End Sub


    '  A lot
    Public Sub Alot(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The message calls the selected text "This", so it reads correctly only when the
        ' selection covers the phrase being flagged.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "This is two words, not one (a lot).")
    End Sub


    '  Already, all ready
    Public Sub AlreadyAllReady(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "''Already'' refers to time (e.g., I already cleaned my room); ''all ready'' is an indication of preparation (The students are all ready for the exam). ")
    End Sub


    '  Alright, all right
    Public Sub AlrightAllRight(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The text says Alright is not a word. The handler adds the comment no matter which
        ' spelling is selected.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "''All right'' means adequate or satisfactory. ''Alright'' is not a word.")
    End Sub


    ' Anyone, any one
    Public Sub AnyoneAnyOne(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "''Anyone'' is a singular pronoun that is typically used to ascribe an action or characteristic to all people (e.g., anyone would have opened that door). ''Any one'' is a more dramatic version of any that refers to a person or group.")
    End Sub


    ' Capital, capitol
    Public Sub CapitalCapitol(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The example sentence is fixed in the literal. Nothing from the selected text is copied
        ' into the message.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "''Capital'' refers to the seat of government (Raleigh is the capital of North Carolina). ''Capitol'' is used to refer to the building where legislators meet.")
    End Sub


    ' Compliment,complement
    Public Sub ComplimentComplement(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' VB string literals have no escape sequences, so the backslash in something\someone goes
        ' into the comment as a literal backslash.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "''Compliment'' means to praise (verb) or is a positive remark (noun). ''Complement'' means to complete or to add to in a different way (verb) or something\someone that completes or adds to in a different way (noun).")
    End Sub


    '  Discreet, discrete
    Public Sub DiscreetDiscrete(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "''Discreet'' means prudent or circumspect. ''Discrete'' means separate or distinct.")
    End Sub


    ' i.e., e.g., 
    Public Sub egie(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The selection is not inspected, so the same text explaining both abbreviations appears
        ' whichever of e.g. or i.e. was selected.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use ''e.g.'' to clarify a preceding statement by citing an example. Use ''i.e.'' to clarify a preceding statement by expanding or restating the statement more specifically.")
    End Sub


    ' Elicit, illicit
    Public Sub ElicitIllicit(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "''Elicit'' is a verb that means to draw out or encourage a response. ''Illicit'' is an adjective that means illegal, inappropriate, or immoral. ")
    End Sub

    ''' <summary>
    ''' This handler follows the same single-call pattern. IngeniousIngeneous, as spelled, is the
    ''' name a ribbon onAction attribute would have to use to reach it.
    ''' </summary>
    Public Sub IngeniousIngeneous(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "''Ingenious'' means clever, intelligent, creative. ''Ingenuous'' means simple, innocent, or unsuspecting.")
    End Sub


    '  Lose, loose
    Public Sub LoseLoose(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' As in the compliment handler, something\someone is inserted with a literal backslash.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "To ''lose'' something is to misplace it (e.g., keys) or have it taken away (e.g., privileges). ''Loose'' is used to communicate something\someone is completely free.")
    End Sub


    '  Peak, peek, pique
    Public Sub PeakPeekPique(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "''Peak'' is an apex. ''Peek'' is a quick glance. ''Pique'' means to arouse interest or agitation.")
    End Sub


    ' Principal, principle
    Public Sub PrincipalPrinciple(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "A ''principle'' is a rule of legal, moral, or natural origin. A ''principal'' is a person in a position of authority, such as the head of an elementary school.")
    End Sub


    ' Site, sight, cite
    Public Sub SiteSightCite(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' One literal covers all three words. A user who flags sight and cite as separate
        ' selections gets the full three-part text twice.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "''Site'' is a place or website. ''Sight'' is a noun that refers to the capability of seeing, a device to aid the eye, or something worth seeing (the capitol is a sight worth seeing). ''Cite'' refers to the source of information (noun) or to refer to the source of information (verb).")
    End Sub


    'Tenant, tenet
    Public Sub TenantTenet(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "A ''tenant'' is a person or organization that occupies a property rented from a landlord. A ''tenet'' is a principle or belief, such as in a religion.")
    End Sub


    '  Then,than
    Public Sub ThenThan(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' This text opens with "Improper use of", unlike most others here. Since every message
        ' lives in its own literal, style changes have to be made handler by handler.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Improper use of then or than. ''Then'' is related to time. ''Than'' is used to make comparative statements.")
    End Sub
#End Region

#Region "Learning Objective 2f pronoun misuses"
    '  Pronoun agreement
    Public Sub PronounAgreement1(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' This general agreement message has no example. The handlers below repeat the agreement
        ' sentence and add a specific pronoun in parentheses.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Pronouns are used to replace nouns and should agree with all other words in the sentence both in number and in gender.")
    End Sub


    '  Pronoun agreement with indefinite antecedents (firsttime: indefinite + pronoun)
    Public Sub PronounAgreementIndefiniteAntecedent(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use indefinite pronouns when referring to indefinite antecedent noun(s). The noun and pronoun should be in agreement.")
    End Sub
    ''' <summary>
    ''' The sheorhe, himorher and itsingular handlers produce messages that differ only in the e.g.
    ''' example. That lets the reviewer point at the exact pronoun expected.
    ''' </summary>
    Public Sub PronounAgreementsheorhe(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use indefinite pronouns when referring to a singular indefinite antecedent nouns (e.g., she or he). The noun and pronoun should be in agreement.")
    End Sub
    Public Sub PronounAgreementhimorher(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use indefinite pronouns when referring to a singular indefinite antecedent nouns (e.g., him or her). The noun and pronoun should be in agreement.")
    End Sub
    Public Sub PronounAgreementitsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use indefinite pronouns when referring to a singular indefinite antecedent nouns (e.g., it). The noun and pronoun should be in agreement.")
    End Sub


    '  Pronoun agreement with unclear antecedents (second time: pronoun + noun)
    Public Sub PronounAgreementUnclearAntecedent(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' This is the plural counterpart of the indefinite-antecedent group. Only the
        ' parenthetical example changes between it and the three handlers that follow.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use indefinite pronouns when referring to plural indefinite antecedent nouns. The noun and pronoun should be in agreement.")
    End Sub
    Public Sub PronounAgreementthey(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use indefinite pronouns when referring to plural indefinite antecedent nouns (e.g., they). The noun and pronoun should be in agreement.")
    End Sub
    Public Sub PronounAgreementtheir(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use indefinite pronouns when referring to plural indefinite antecedent nouns (e.g., their or them). The noun and pronoun should be in agreement.")
    End Sub
    ''' <summary>
    ''' PronounAgreementitsingular and this handler both give "it" as the example. Their output
    ''' differs only in the words singular and plural.
    ''' </summary>
    Public Sub PronounAgreementitplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use indefinite pronouns when referring to plural indefinite antecedent nouns (e.g., it). The noun and pronoun should be in agreement.")
    End Sub

    '  Pronoun agreement with masculine/feminine
    Public Sub PronounisFemininemasculine(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The four gender handlers put both the pronoun's gender and the noun's gender in the
        ' name. Each combination is a separate Sub with its own fixed sentence, and no code builds
        ' a message from parts.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The pronoun is feminine and refers to a masculine noun. The noun and pronoun should be in agreement.")
    End Sub
    Public Sub PronounisFeminineindefinite(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The pronoun is feminine and refers to a indefinite noun. The noun and pronoun should be in agreement.")
    End Sub
    Public Sub PronounisMasculinefeminine(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The pronoun is masculine and refers to a feminine noun. The noun and pronoun should be in agreement.")
    End Sub
    Public Sub PronounisMasculineindefinite(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The pronoun is masculine and refers to a indefinite noun. The noun and pronoun should be in agreement.")
    End Sub

    '  Pronoun agreements are with issues grammar+pronoun agreement problem: compound antecedents
    'Plural

    Public Sub PronounAgrrementCompundPlural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' VB identifiers are not case-sensitive, so these three compound-antecedent handlers are
        ' told apart by their wording, not by the capital G in PronounAGreement.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "This pronoun is singular and it refers to two (i.e., compound antecedent) plural nouns joined by an or an and. Use a plural pronoun when referring to a compound antecedent that contains two plural nouns joined by an or.")
    End Sub
    ''' <summary>
    ''' The "or" and "and" variants are separate handlers because the recommended pronoun number
    ''' depends on the conjunction, and each text states its rule outright.
    ''' </summary>
    Public Sub PronounAGreementCompundSingularor(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "This pronoun is plural and it refers to two (i.e., compound antecedent) singular nouns joined by an or. Use a singular pronoun when referring to a compound antecedent that contains two singular nouns joined by an or.")
    End Sub
    Public Sub PronounAGreementCompundSingularand(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "This pronoun is singular and it refers to two (i.e., compound antecedent) singular nouns joined by an and. Use a plural pronoun when referring to a compound antecedent that contains two singular nouns joined by an and.")
    End Sub

    '  Use subjectives as subjects, objectives as objects; distinguish whom, who
    Public Sub SUbjectivePronounFirstPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Each subjective and objective handler pairs a grammatical person and number with example
        ' pronouns in its i.e. clause.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use first person subjective (pronoun is the subject of the sentence) here (i.e., I).")
    End Sub
    Public Sub SubjectivePronounSecondPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' This text matches SubjectivePronounSecondPersonplural word for word, so the two buttons
        ' leave comments that cannot be told apart in the document.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use second person subjective (pronoun is the subject of the sentence) here (i.e., you).")
    End Sub
    Public Sub SubjectivePronounThirdPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' This is the one subjective message here that lists several pronouns (he, she, it, who,
        ' whoever). The others each name a single pronoun.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use third person subjective (pronoun is the subject of the sentence) here (i.e., he, she, it, who, or whoever).")
    End Sub
    Public Sub SubjectivePronounFirstPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use first person subjective (pronoun is the subject of the sentence) here (i.e., we).")
    End Sub
    Public Sub SubjectivePronounSecondPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use second person subjective (pronoun is the subject of the sentence) here (i.e., you).")
    End Sub
    Public Sub SubjectivePronounThirdPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The plural third-person message offers only "they". Like the rest, it anchors to the
        ' whole selection and adds one comment per call.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use third person subjective (pronoun is the subject of the sentence) here (i.e., they).")
    End Sub
    Public Sub ObjectivePronounFirstPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The objective message describes the pronoun as the object of the sentence. It adds one
        ' comment per click, anchored to the current selection, like every handler above.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use first person objective (pronoun is the object of the sentence) here (i.e., me).")
    End Sub

#End Region

End Class
