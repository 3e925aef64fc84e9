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
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        ' Selection.Range returns a Range for the selection as it is now. The comment stays
        ' anchored to this span even if the selection moves before Add runs.
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        ' Declared As Object to match the Text parameter of Comments.Add in the Word interop,
        ' which is ByRef Object.
        Dim Comment As Object = "For some nouns that end in -ix or -ex remove the ending and add -ices to create the plural form of the word."
        ' No Try block surrounds this call. A COMException from Word leaves the sub, and no
        ' comment is made.
        m_objComments.Add(m_objRange, Comment)
    End Sub

    'Nouns ending in -is
    Public Sub Endinises(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The control argument is the ribbon control that was pressed, but the handler never
        ' reads it. Only the separate sub for each text ties a button to its message.
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "For some nouns that end in -is remove the ending and add -es to create the plural form of the word."
        m_objComments.Add(m_objRange, Comment)
    End Sub


    'Nouns ending in -a
    Public Sub Endinae(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Each plural-noun text states the ending and the change as a rule for some nouns and
        ' names no particular word. The comment reads the same whatever word is selected.
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "For some nouns that end in -a add an e to create the plural form of the word."
        m_objComments.Add(m_objRange, Comment)
    End Sub

    'Nouns ending in -us
    Public Sub Endinusi(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "For some nouns that end in -us remove the ending and add -i to create the plural form of the word."
        m_objComments.Add(m_objRange, Comment)
    End Sub


    'Nouns ending in -um
    Public Sub Endinuma(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "For some nouns that end in -um remove the ending and add -a to create the plural form of the word."
        m_objComments.Add(m_objRange, Comment)
    End Sub


    'Nouns ending in -on
    Public Sub Endinona(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "For some nouns that end in -on remove the ending and add -a to create the plural form of the word."
        m_objComments.Add(m_objRange, Comment)
    End Sub

    'Change in noun sound
    Public Sub PluralNounSound(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "For some nouns, you have to change the noun sound to create the plural form of the word."
        m_objComments.Add(m_objRange, Comment)
    End Sub

    'Plural the same as singular
    Public Sub PluralSameSame(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "For some nouns, the plural form and the singular form are identical."
        m_objComments.Add(m_objRange, Comment)
    End Sub


    ' Only occurs in plural form
    Public Sub PluralOnlyPlural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "Some nouns only occur in the plural form."
        m_objComments.Add(m_objRange, Comment)
    End Sub


    ' Can only be pluralized when used to refer to types, varieties, or amounts
    Public Sub PluralNoncountNouns(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "Noncount (abstract) nouns must be referred to in types, varieties, or amounts to use the plural form."
        m_objComments.Add(m_objRange, Comment)
    End Sub


    ' Should use plural form of noun (with or without 's), but not plural possessive
    Public Sub Posessive(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "Use the possessive noun form."
        m_objComments.Add(m_objRange, Comment)
    End Sub


    ' Only use apostrophe to show possession (Its, not It's; Hers, not She's)
    Public Sub NoApostrphe(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "An apostrophe is used to make a word possessive; this word should not have an apostrophe."
        m_objComments.Add(m_objRange, Comment)
    End Sub


    '  There, their, they’re
    Public Sub ThereTheirTheyre(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        ' VB escapes only the double quote inside a string literal, so each '' here reaches
        ' Word as two apostrophe characters, not one. The same holds for every doubled
        ' apostrophe in the texts of this class.
        Dim Comment As Object = "''There'' refers to a place or direction (there was a dog crossing the road). ''Their'' is a plural possessive pronoun. ''They're'' is the contraction for 'they are'."
        m_objComments.Add(m_objRange, Comment)
    End Sub


    '  Who’s, whose
    Public Sub WhosWhose(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "''Who's'' is the contraction for who is. ''Whose'' is possessive that permits the reference to things as well as people."
        m_objComments.Add(m_objRange, Comment)
    End Sub


    '  You’re, your
    Public Sub YoureYour(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "''You're'' is the contraction for you are. ''Your'' is the possessive form of you."
        m_objComments.Add(m_objRange, Comment)
    End Sub


    ' It’s, its, its’
    Public Sub ItsItsIts(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        ' The apostrophes in this text are copied into the comment exactly as typed, including
        ' the three after the final Its and the space before each Its. Edit them one character
        ' at a time.
        Dim Comment As Object = "''It's'' means it is. '' Its'' is a possessive pronoun, like my or hers. '' Its''' is not a word."
        m_objComments.Add(m_objRange, Comment)
    End Sub

    'Affect
    Public Sub AffectEffect(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "Most of the time, ''affect'' is a verb and ''effect'' is a noun. Exceptions are rare."
        m_objComments.Add(m_objRange, Comment)
    End Sub


    '  Can, could
    Public Sub CanCould(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        ' The space before the closing quote becomes part of the comment text. Several other
        ' texts here end the same way.
        Dim Comment As Object = "''Could'' is used to express uncertainty of ability or commitment. ''Can'' is used to express confidence of ability. "
        m_objComments.Add(m_objRange, Comment)
    End Sub


    ' Can, may
    Public Sub CanMay(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "''Can'' is used to express confidence of ability or in casual language a request for permission. ''May'' is used to express the probability of ability or event or a request for permission in formal writing. "
        m_objComments.Add(m_objRange, Comment)
    End Sub


    ' Who, that, which
    Public Sub WhoThatWhich(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "''Who'' refers to a person, ''that'' and ''which'' refer to an animal or a thing."
        m_objComments.Add(m_objRange, Comment)
    End Sub


    '  Who, whom
    Public Sub WhoWhom(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "''Whom'' is used when the sentence refers to a person as a him or her (e.g., object of a preposition or a transitive verb), ''who'' is used when the sentence refers to a person as a he or she (i.e., everywhere you do not use ''whom.''"
        m_objComments.Add(m_objRange, Comment)
    End Sub


    '  A lot
    Public Sub Alot(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "This is two words, not one (a lot)."
        m_objComments.Add(m_objRange, Comment)
    End Sub


    '  Already, all ready
    Public Sub AlreadyAllReady(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "''Already'' refers to time (e.g., I already cleaned my room); ''all ready'' is an indication of preparation (The students are all ready for the exam). "
        m_objComments.Add(m_objRange, Comment)
    End Sub


    '  Alright, all right
    Public Sub AlrightAllRight(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "''All right'' means adequate or satisfactory. ''Alright'' is not a word."
        m_objComments.Add(m_objRange, Comment)
    End Sub


    ' Anyone, any one
    Public Sub AnyoneAnyOne(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "''Anyone'' is a singular pronoun that is typically used to ascribe an action or characteristic to all people (e.g., anyone would have opened that door). ''Any one'' is a more dramatic version of any that refers to a person or group."
        m_objComments.Add(m_objRange, Comment)
    End Sub


    ' Capital, capitol
    Public Sub CapitalCapitol(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "''Capital'' refers to the seat of government (Raleigh is the capital of North Carolina). ''Capitol'' is used to refer to the building where legislators meet."
        m_objComments.Add(m_objRange, Comment)
    End Sub


    ' Compliment,complement
    Public Sub ComplimentComplement(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        ' A backslash has no escape meaning in a VB string, so something\someone appears in
        ' the comment with the backslash as written.
        Dim Comment As Object = "''Compliment'' means to praise (verb) or is a positive remark (noun). ''Complement'' means to complete or to add to in a different way (verb) or something\someone that completes or adds to in a different way (noun)."
        m_objComments.Add(m_objRange, Comment)
    End Sub


    '  Discreet, discrete
    Public Sub DiscreetDiscrete(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "''Discreet'' means prudent or circumspect. ''Discrete'' means separate or distinct."
        m_objComments.Add(m_objRange, Comment)
    End Sub


    ' i.e., e.g., 
    Public Sub egie(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "Use ''e.g.'' to clarify a preceding statement by citing an example. Use ''i.e.'' to clarify a preceding statement by expanding or restating the statement more specifically."
        m_objComments.Add(m_objRange, Comment)
    End Sub


    ' Elicit, illicit
    Public Sub ElicitIllicit(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "''Elicit'' is a verb that means to draw out or encourage a response. ''Illicit'' is an adjective that means illegal, inappropriate, or immoral. "
        m_objComments.Add(m_objRange, Comment)
    End Sub

    ''' <summary>
    ''' Ribbon onAction callbacks are found by method name and must be Public with a single
    ''' IRibbonControl parameter. Keep this sub's spelling as it stands. Renaming this handler,
    ''' or any other here, breaks the link unless the ribbon's reference changes with it.
    ''' </summary>
    Public Sub IngeniousIngeneous(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "''Ingenious'' means clever, intelligent, creative. ''Ingenuous'' means simple, innocent, or unsuspecting."
        m_objComments.Add(m_objRange, Comment)
    End Sub


    '  Lose, loose
    Public Sub LoseLoose(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "To ''lose'' something is to misplace it (e.g., keys) or have it taken away (e.g., privileges). ''Loose'' is used to communicate something\someone is completely free."
        m_objComments.Add(m_objRange, Comment)
    End Sub


    '  Peak, peek, pique
    Public Sub PeakPeekPique(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "''Peak'' is an apex. ''Peek'' is a quick glance. ''Pique'' means to arouse interest or agitation."
        m_objComments.Add(m_objRange, Comment)
    End Sub


    ' Principal, principle
    Public Sub PrincipalPrinciple(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "A ''principle'' is a rule of legal, moral, or natural origin. A ''principal'' is a person in a position of authority, such as the head of an elementary school."
        m_objComments.Add(m_objRange, Comment)
    End Sub


    ' Site, sight, cite
    Public Sub SiteSightCite(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "''Site'' is a place or website. ''Sight'' is a noun that refers to the capability of seeing, a device to aid the eye, or something worth seeing (the capitol is a sight worth seeing). ''Cite'' refers to the source of information (noun) or to refer to the source of information (verb)."
        m_objComments.Add(m_objRange, Comment)
    End Sub


    'Tenant, tenet
    Public Sub TenantTenet(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "A ''tenant'' is a person or organization that occupies a property rented from a landlord. A ''tenet'' is a principle or belief, such as in a religion."
        m_objComments.Add(m_objRange, Comment)
    End Sub


    '  Then,than
    Public Sub ThenThan(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        ' Unlike the other texts, this one opens by naming the error before it gives the rule.
        Dim Comment As Object = "Improper use of then or than. ''Then'' is related to time. ''Than'' is used to make comparative statements."
        m_objComments.Add(m_objRange, Comment)
    End Sub
#End Region

#Region "Learning Objective 2f pronoun misuses"
    '  Pronoun agreement
    Public Sub PronounAgreement1(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        ' PronounAgreement1 gives the general agreement rule. The handlers below narrow it to
        ' indefinite, unclear, gendered and compound antecedents.
        Dim Comment As Object = "Pronouns are used to replace nouns and should agree with all other words in the sentence both in number and in gender."
        m_objComments.Add(m_objRange, Comment)
    End Sub


    '  Pronoun agreement with indefinite antecedents (firsttime: indefinite + pronoun)
    Public Sub PronounAgreementIndefiniteAntecedent(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "Use indefinite pronouns when referring to indefinite antecedent noun(s). The noun and pronoun should be in agreement."
        m_objComments.Add(m_objRange, Comment)
    End Sub
    ''' <summary>
    ''' This handler and the next two send the same sentence and differ only in the example
    ''' inside the parentheses. Keep the shared wording in step when you edit one of them.
    ''' </summary>
    Public Sub PronounAgreementsheorhe(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "Use indefinite pronouns when referring to a singular indefinite antecedent nouns (e.g., she or he). The noun and pronoun should be in agreement."
        m_objComments.Add(m_objRange, Comment)
    End Sub
    Public Sub PronounAgreementhimorher(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "Use indefinite pronouns when referring to a singular indefinite antecedent nouns (e.g., him or her). The noun and pronoun should be in agreement."
        m_objComments.Add(m_objRange, Comment)
    End Sub
    Public Sub PronounAgreementitsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "Use indefinite pronouns when referring to a singular indefinite antecedent nouns (e.g., it). The noun and pronoun should be in agreement."
        m_objComments.Add(m_objRange, Comment)
    End Sub


    '  Pronoun agreement with unclear antecedents (second time: pronoun + noun)
    Public Sub PronounAgreementUnclearAntecedent(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "Use indefinite pronouns when referring to plural indefinite antecedent nouns. The noun and pronoun should be in agreement."
        m_objComments.Add(m_objRange, Comment)
    End Sub
    ''' <summary>
    ''' Plural family: this handler and the next two repeat the text of
    ''' PronounAgreementUnclearAntecedent, each with an example pronoun added in parentheses.
    ''' </summary>
    Public Sub PronounAgreementthey(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "Use indefinite pronouns when referring to plural indefinite antecedent nouns (e.g., they). The noun and pronoun should be in agreement."
        m_objComments.Add(m_objRange, Comment)
    End Sub
    Public Sub PronounAgreementtheir(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "Use indefinite pronouns when referring to plural indefinite antecedent nouns (e.g., their or them). The noun and pronoun should be in agreement."
        m_objComments.Add(m_objRange, Comment)
    End Sub
    Public Sub PronounAgreementitplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "Use indefinite pronouns when referring to plural indefinite antecedent nouns (e.g., it). The noun and pronoun should be in agreement."
        m_objComments.Add(m_objRange, Comment)
    End Sub

    '  Pronoun agreement with masculine/feminine
    Public Sub PronounisFemininemasculine(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "The pronoun is feminine and refers to a masculine noun. The noun and pronoun should be in agreement."
        m_objComments.Add(m_objRange, Comment)
    End Sub
    ''' <summary>
    ''' Mirrors PronounisFemininemasculine for an indefinite noun. The masculine pair below has
    ''' the same two-handler shape, so a wording change usually applies to all four.
    ''' </summary>
    Public Sub PronounisFeminineindefinite(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "The pronoun is feminine and refers to a indefinite noun. The noun and pronoun should be in agreement."
        m_objComments.Add(m_objRange, Comment)
    End Sub
    Public Sub PronounisMasculinefeminine(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "The pronoun is masculine and refers to a feminine noun. The noun and pronoun should be in agreement."
        m_objComments.Add(m_objRange, Comment)
    End Sub
    Public Sub PronounisMasculineindefinite(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "The pronoun is masculine and refers to a indefinite noun. The noun and pronoun should be in agreement."
        m_objComments.Add(m_objRange, Comment)
    End Sub

    '  Pronoun agreements are with issues grammar+pronoun agreement problem: compound antecedents
    'Plural

    Public Sub PronounAgrrementCompundPlural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "This pronoun is singular and it refers to two (i.e., compound antecedent) plural nouns joined by an or an and. Use a plural pronoun when referring to a compound antecedent that contains two plural nouns joined by an or."
        m_objComments.Add(m_objRange, Comment)
    End Sub
    ''' <summary>
    ''' With the handler above and the one below, this covers three compound-antecedent cases:
    ''' plural nouns, singular nouns joined by or, and singular nouns joined by and. Each text
    ''' names the number of the pronoun found and the number to use instead.
    ''' </summary>
    Public Sub PronounAGreementCompundSingularor(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "This pronoun is plural and it refers to two (i.e., compound antecedent) singular nouns joined by an or. Use a singular pronoun when referring to a compound antecedent that contains two singular nouns joined by an or."
        m_objComments.Add(m_objRange, Comment)
    End Sub
    ''' <summary>
    ''' Differs from the preceding handler only in the joining word and in the pronoun number it
    ''' asks for. Both texts use the same sentence frame.
    ''' </summary>
    Public Sub PronounAGreementCompundSingularand(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "This pronoun is singular and it refers to two (i.e., compound antecedent) singular nouns joined by an and. Use a plural pronoun when referring to a compound antecedent that contains two singular nouns joined by an and."
        m_objComments.Add(m_objRange, Comment)
    End Sub

    '  Use subjectives as subjects, objectives as objects; distinguish whom, who
    Public Sub SUbjectivePronounFirstPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The six subjective handlers share one sentence frame and differ only in person and
        ' in the example pronouns in parentheses. A change to the frame should go into all
        ' six.
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "Use first person subjective (pronoun is the subject of the sentence) here (i.e., I)."
        m_objComments.Add(m_objRange, Comment)
    End Sub
    ''' <summary>
    ''' Second person has one subjective form, so this text and the one in
    ''' SubjectivePronounSecondPersonplural are identical. The comment in Word does not show
    ''' which of the two buttons was pressed.
    ''' </summary>
    Public Sub SubjectivePronounSecondPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "Use second person subjective (pronoun is the subject of the sentence) here (i.e., you)."
        m_objComments.Add(m_objRange, Comment)
    End Sub
    Public Sub SubjectivePronounThirdPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "Use third person subjective (pronoun is the subject of the sentence) here (i.e., he, she, it, who, or whoever)."
        m_objComments.Add(m_objRange, Comment)
    End Sub
    Public Sub SubjectivePronounFirstPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "Use first person subjective (pronoun is the subject of the sentence) here (i.e., we)."
        m_objComments.Add(m_objRange, Comment)
    End Sub
    ''' <summary>
    ''' Same text as SubjectivePronounSecondPersonsingular; see the note there.
    ''' </summary>
    Public Sub SubjectivePronounSecondPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "Use second person subjective (pronoun is the subject of the sentence) here (i.e., you)."
        m_objComments.Add(m_objRange, Comment)
    End Sub
    Public Sub SubjectivePronounThirdPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "Use third person subjective (pronoun is the subject of the sentence) here (i.e., they)."
        m_objComments.Add(m_objRange, Comment)
    End Sub
    ''' <summary>
    ''' The only objective-case handler in this region. It reuses the subjective handlers'
    ''' sentence frame, with objective and object in place of subjective and subject.
    ''' </summary>
    Public Sub ObjectivePronounFirstPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim m_objComments As Word.Comments = applicationObject.Selection.Comments
        Dim m_objRange As Word.Range = applicationObject.Selection.Range
        Dim Comment As Object = "Use first person objective (pronoun is the object of the sentence) here (i.e., me)."
        m_objComments.Add(m_objRange, Comment)
    End Sub

#End Region

End Class
