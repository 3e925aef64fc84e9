' Inserts fixed APA-style usage, plural, possessive and pronoun-agreement feedback into the active
' document as comments, with one ribbon button per rule. Every callback follows the same two
' steps: it adds a comment anchored to the current selection's range, then types the feedback
' sentence at the selection. The code depends on the comment just added holding the insertion
' point when TypeText runs. The only shared state is the application object and its live
' selection, and no callback depends on another being called first. The control argument is never
' read, so each callback always inserts the same sentence whichever control raised it.
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop
Imports Office = Microsoft.Office.Core
Partial Public Class ConnectAPA41
    Implements Extensibility.IDTExtensibility2
    Implements IRibbonExtensibility
    Implements CustomComments.IComments

#Region "Ribbon Callbacks"
    ''' <summary>
    ''' The ribbon finds its onAction callbacks by method name and calls them with this
    ''' Sub(IRibbonControl) shape. Renaming a Sub or changing its parameter list detaches its
    ''' button, so treat every name here as fixed exactly as spelled. This first group covers plural
    ''' forms made by swapping a noun ending: -us to -i here, then -um to -a and -on to -a.
    ''' </summary>
    Public Sub Endinusi(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The comment must be created before TypeText runs, because TypeText writes wherever the
        ' selection sits at that moment. If the two lines were swapped, the advice would be typed
        ' into the document body at the selected text instead of inside a comment.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' TypeText inserts the literal as it stands. A VB string applies no escape processing
        ' except doubled double quotes, so hyphens such as -us and -i reach the comment unchanged.
        applicationObject.Selection.TypeText("For some nouns that end in -us remove the ending and add -i to create the plural form of the word.")
    End Sub
    ''' <summary>
    ''' Uses the same add-then-type sequence as Endinusi. Only the sentence differs, so changing the
    ''' advice means editing just the string literal.
    ''' </summary>
    Public Sub Endinuma(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("For some nouns that end in -um remove the ending and add -a to create the plural form of the word.")
    End Sub
    Public Sub Endinona(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("For some nouns that end in -on remove the ending and add -a to create the plural form of the word.")
    End Sub
    ''' <summary>
    ''' The next three plural callbacks cover cases that no suffix swap handles: a changed noun
    ''' sound, identical singular and plural forms, and nouns that occur only in the plural.
    ''' </summary>
    Public Sub PluralNounSound(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("For some nouns, you have to change the noun sound to create the plural form of the word.")
    End Sub
    Public Sub PluralSameSame(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("For some nouns, the plural form and the singular form are identical.")
    End Sub
    Public Sub PluralOnlyPlural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Some nouns only occur in the plural form.")
    End Sub
    ''' <summary>
    ''' Gives the rule for abstract noncount nouns, which take a plural only when counted as types,
    ''' varieties or amounts. This sits apart from the suffix-based callbacks above.
    ''' </summary>
    Public Sub PluralNoncountNouns(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Noncount (abstract) nouns must be referred to in types, varieties, or amounts to use the plural form.")
    End Sub
    ''' <summary>
    ''' Posessive and NoApostrphe give opposite advice: one asks the writer to use the possessive
    ''' form, the other says the marked word should lose its apostrophe. Keep both names as written,
    ''' since the ribbon binds to them by name.
    ''' </summary>
    Public Sub Posessive(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use the possessive noun form.")
    End Sub
    Public Sub NoApostrphe(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("An apostrophe is used to make a word possessive; this word should not have an apostrophe.")
    End Sub
    ''' <summary>
    ''' The contraction and homophone callbacks start here. Each one places short definitions of the
    ''' confusable forms side by side in a single comment.
    ''' </summary>
    Public Sub ThereTheirTheyre(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Doubled single quotes are not an escape in VB, so ''There'' is typed as two apostrophe
        ' characters on each side. The comment therefore shows paired apostrophes around the
        ' defined words, while 'they are' keeps its single apostrophes.
        applicationObject.Selection.TypeText("''There'' refers to a place or direction (there was a dog crossing the road). ''Their'' is a plural possessive pronoun. ''They're'' is the contraction for 'they are'.")
    End Sub
    Public Sub WhosWhose(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Follows the same quoting convention, with '' pairs around each defined word and plain
        ' text elsewhere.
        applicationObject.Selection.TypeText("''Who's'' is the contraction for who is. ''Whose'' is possessive that permits the reference to things as well as people.")
    End Sub
    Public Sub YoureYour(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("''You're'' is the contraction for you are. ''Your'' is the possessive form of you.")
    End Sub
    Public Sub ItsItsIts(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("''It's'' means it is. '' Its'' is a possessive pronoun, like my or hers. '' Its''' is not a word.")
    End Sub
    ''' <summary>
    ''' The word-choice callbacks start here. Each one explains a commonly confused pair or trio in
    ''' one sentence block, in the same quoting style.
    ''' </summary>
    Public Sub AffectEffect(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Most of the time, ''affect'' is a verb and ''effect'' is a noun. Exceptions are rare.")
    End Sub
    ''' <summary>
    ''' CanCould and CanMay both define ''Can'' but describe different contrasts, so each one states
    ''' the meaning of can that fits its own pair.
    ''' </summary>
    Public Sub CanCould(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("''Could'' is used to express uncertainty of ability or commitment. ''Can'' is used to express confidence of ability.")
    End Sub
    Public Sub CanMay(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("''Can'' is used to express confidence of ability or in casual language a request for permission. ''May'' is used to express the probability of ability or event or a request for permission in formal writing.")
    End Sub
    ''' <summary>
    ''' WhoThatWhich and WhoWhom are separate buttons. The first contrasts people with animals or
    ''' things, and the second contrasts subject with object use, so a reviewer picks whichever
    ''' matches the error.
    ''' </summary>
    Public Sub WhoThatWhich(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("''Who'' refers to a person, ''that'' and ''which'' refer to an animal or a thing.")
    End Sub
    Public Sub WhoWhom(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("''Whom'' is used when the sentence refers to a person as a him or her (e.g., object of a preposition or a transitive verb), ''who'' is used when the sentence refers to a person as a he or she (i.e., everywhere you do not use ''whom.''")
    End Sub

    ''' <summary>
    ''' The text gives the two-word spelling in parentheses so the writer can see the intended form
    ''' without searching.
    ''' </summary>
    Public Sub Alot(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("This is two words, not one (a lot).")
    End Sub
    Public Sub AlreadyAllReady(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("''Already'' refers to time (e.g., I already cleaned my room); ''all ready'' is an indication of preparation (The students are all ready for the exam).")
    End Sub
    ''' <summary>
    ''' The inserted advice states outright that one of the two spellings is not a word, instead of
    ''' contrasting two meanings.
    ''' </summary>
    Public Sub AlrightAllRight(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("''All right'' means adequate or satisfactory. ''Alright'' is not a word.")
    End Sub
    Public Sub AnyoneAnyOne(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("''Anyone'' is a singular pronoun that is typically used to ascribe an action or characteristic to all people (e.g., anyone would have opened that door). ''Any one'' is a more dramatic version of any that refers to a person or group.")
    End Sub
    ''' <summary>
    ''' The example sentence sits in parentheses inside the literal and is typed into the comment
    ''' exactly as shown.
    ''' </summary>
    Public Sub CapitalCapitol(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("''Capital'' refers to the seat of government (Raleigh is the capital of North Carolina). ''Capitol'' is used to refer to the building where legislators meet.")
    End Sub
    Public Sub ComplimentComplement(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The backslash in something\someone is a literal character, because VB strings have no
        ' backslash escapes. It appears in the comment as typed.
        applicationObject.Selection.TypeText("''Compliment'' means to praise (verb) or is a positive remark (noun). ''Complement'' means to complete or to add to in a different way (verb) or something\someone that completes or adds to in a different way (noun).")
    End Sub
    Public Sub DiscreetDiscrete(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("''Discreet'' means prudent or circumspect. ''Discrete'' means separate or distinct.")
    End Sub
    ''' <summary>
    ''' egie is the callback name as the ribbon binds it. The periods inside ''e.g.'' and ''i.e.''
    ''' are plain characters in the literal.
    ''' </summary>
    Public Sub egie(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use ''e.g.'' to clarify a preceding statement by citing an example. Use ''i.e.'' to clarify a preceding statement by expanding or restating the statement more specifically.")
    End Sub
    Public Sub ElicitIllicit(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("''Elicit'' is a verb that means to draw out or encourage a response. ''Illicit'' is an adjective that means illegal, inappropriate, or immoral.")
    End Sub
    ''' <summary>
    ''' The method name is kept exactly as the ribbon references it, whatever spellings the inserted
    ''' sentence uses.
    ''' </summary>
    Public Sub IngeniousIngeneous(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("''Ingenious'' means clever, intelligent, creative. ''Ingenuous'' means simple, innocent, or unsuspecting.")
    End Sub
    Public Sub LoseLoose(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Like ComplimentComplement, this text contains a literal something\someone that reaches
        ' the comment unchanged.
        applicationObject.Selection.TypeText("To ''lose'' something is to misplace it (e.g., keys) or have it taken away (e.g., privileges). ''Loose'' is used to communicate something\someone is completely free.")
    End Sub
    ''' <summary>
    ''' Handles a trio of homophones. The sentence gives one short definition per word in the same
    ''' order as the name.
    ''' </summary>
    Public Sub PeakPeekPique(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("''Peak'' is an apex. ''Peek'' is a quick glance. ''Pique'' means to arouse interest or agitation.")
    End Sub
    Public Sub PrincipalPrinciple(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("A ''principle'' is a rule of legal, moral, or natural origin. A ''principal'' is a person in a position of authority, such as the head of an elementary school.")
    End Sub
    ''' <summary>
    ''' This is the longest word-choice text. It defines three words, gives noun and verb senses for
    ''' one of them, and includes an example in parentheses, all inserted by one TypeText call.
    ''' </summary>
    Public Sub SiteSightCite(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("''Site'' is a place or website. ''Sight'' is a noun that refers to the capability of seeing, a device to aid the eye, or something worth seeing (the capitol is a sight worth seeing). ''Cite'' refers to the source of information (noun) or to refer to the source of information (verb).")
    End Sub
    Public Sub TenantTenet(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("A ''tenant'' is a person or organization that occupies a property rented from a landlord. A ''tenet'' is a principle or belief, such as in a religion.")
    End Sub
    Public Sub ThenThan(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Unlike the other word-pair callbacks, this text first names the error ("Improper use")
        ' and then gives the definitions.
        applicationObject.Selection.TypeText("Improper use of then or than. ''Then'' is related to time. ''Than'' is used to make comparative statements.")
    End Sub


#Region "pronoun"

    ''' <summary>
    ''' The pronoun callbacks start here. PronounAgreement1 gives the general number-and-gender
    ''' rule, and the variants below name a specific pronoun for singular or plural indefinite
    ''' antecedents.
    ''' </summary>
    Public Sub PronounAgreement1(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Pronouns are used to replace nouns and should agree with all other words in the sentence both in number and in gender.")
    End Sub

    ''' <summary>
    ''' States the indefinite-antecedent rule with no example pronoun. The singular variants that
    ''' follow repeat this sentence and add an example such as she or he, him or her, or it.
    ''' </summary>
    Public Sub PronounAgreementIndefiniteAntecedent(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use indefinite pronouns when referring to indefinite antecedent noun(s). The noun and pronoun should be in agreement.")
    End Sub

    ''' <summary>
    ''' Shares its sentence with PronounAgreementhimorher and PronounAgreementitsingular except for
    ''' the example pronouns in parentheses. Changing the shared wording means editing all three
    ''' literals.
    ''' </summary>
    Public Sub PronounAgreementsheorhe(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use indefinite pronouns when referring to a singular indefinite antecedent nouns (e.g., she or he). The noun and pronoun should be in agreement.")
    End Sub
    Public Sub PronounAgreementhimorher(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use indefinite pronouns when referring to a singular indefinite antecedent nouns (e.g., him or her). The noun and pronoun should be in agreement.")
    End Sub

    ''' <summary>
    ''' Pairs with PronounAgreementitplural further down. The two texts differ only in singular
    ''' versus plural antecedent nouns, and both use it as the example.
    ''' </summary>
    Public Sub PronounAgreementitsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use indefinite pronouns when referring to a singular indefinite antecedent nouns (e.g., it). The noun and pronoun should be in agreement.")
    End Sub

    ''' <summary>
    ''' The inserted text speaks of plural indefinite antecedents. It is the same base sentence that
    ''' the next three callbacks extend with example pronouns (they, their or them, it).
    ''' </summary>
    Public Sub PronounAgreementUnclearAntecedent(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use indefinite pronouns when referring to plural indefinite antecedent nouns. The noun and pronoun should be in agreement.")
    End Sub

    ''' <summary>
    ''' Adds the example they to the plural-antecedent sentence. Otherwise it matches
    ''' PronounAgreementUnclearAntecedent word for word.
    ''' </summary>
    Public Sub PronounAgreementthey(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use indefinite pronouns when referring to plural indefinite antecedent nouns (e.g., they). The noun and pronoun should be in agreement.")
    End Sub
    ''' <summary>
    ''' Adds the example pair their or them. It is the only plural variant that names two pronouns.
    ''' </summary>
    Public Sub PronounAgreementtheir(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use indefinite pronouns when referring to plural indefinite antecedent nouns (e.g., their or them). The noun and pronoun should be in agreement.")
    End Sub

    ''' <summary>
    ''' Same plural-antecedent sentence with it as the example, the plural counterpart of
    ''' PronounAgreementitsingular.
    ''' </summary>
    Public Sub PronounAgreementitplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use indefinite pronouns when referring to plural indefinite antecedent nouns (e.g., it). The noun and pronoun should be in agreement.")
    End Sub

    ''' <summary>
    ''' The four gender-mismatch callbacks start here. They cover feminine or masculine pronouns
    ''' that refer to an opposite-gender noun or an indefinite noun, and all end with the same
    ''' agreement sentence.
    ''' </summary>
    Public Sub PronounisFemininemasculine(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The pronoun is feminine and refers to a masculine noun. The noun and pronoun should be in agreement.")
    End Sub
    ''' <summary>
    ''' Differs from PronounisFemininemasculine only in the kind of noun named: indefinite instead
    ''' of masculine.
    ''' </summary>
    Public Sub PronounisFeminineindefinite(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The pronoun is feminine and refers to a indefinite noun. The noun and pronoun should be in agreement.")
    End Sub
    ''' <summary>
    ''' The masculine counterpart of PronounisFemininemasculine. It flags a masculine pronoun that
    ''' refers to a feminine noun.
    ''' </summary>
    Public Sub PronounisMasculinefeminine(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The pronoun is masculine and refers to a feminine noun. The noun and pronoun should be in agreement.")
    End Sub
    ''' <summary>
    ''' Completes the four gender-mismatch callbacks: a masculine pronoun referring to an indefinite
    ''' noun.
    ''' </summary>
    Public Sub PronounisMasculineindefinite(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The pronoun is masculine and refers to a indefinite noun. The noun and pronoun should be in agreement.")
    End Sub

    ''' <summary>
    ''' The compound-antecedent callbacks start here. This one flags a singular pronoun whose
    ''' antecedent is two plural nouns and advises a plural pronoun when they are joined by or.
    ''' </summary>
    Public Sub PronounAgrrementCompundPlural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("This pronoun is singular and it refers to two (i.e., compound antecedent) plural nouns joined by an or an and. Use a plural pronoun when referring to a compound antecedent that contains two plural nouns joined by an or.")
    End Sub
    ''' <summary>
    ''' The converse of the callback above. It flags a plural pronoun whose antecedent is two
    ''' singular nouns joined by or and advises a singular pronoun.
    ''' </summary>
    Public Sub PronounAGreementCompundSingularor(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("This pronoun is plural and it refers to two (i.e., compound antecedent) singular nouns joined by an or. Use a singular pronoun when referring to a compound antecedent that contains two singular nouns joined by an or.")
    End Sub

#End Region

#End Region

End Class
