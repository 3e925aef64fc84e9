' Attaches a fixed feedback comment to whatever is currently selected in Word, with one ribbon
' callback per message. Each Sub follows the same three steps: read the Comments collection of
' applicationObject's current Selection, read the Selection's Range as the anchor, and pass a
' hard-coded sentence to Comments.Add. No state is kept between calls and no method calls another,
' so each click stands on its own. The only shared dependency is applicationObject, which has to
' reference a running Word application with an active selection before any of these callbacks
' runs. Option Strict Off allows late-bound member calls and implicit conversions throughout the
' file.
Option Strict Off
Option Explicit On

Imports System
Imports Extensibility
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Core
Imports CustomComments
Imports Microsoft.VisualBasic

Partial Public Class ConnectAPA41

    ''' <summary>
    ''' The signature matches an Office ribbon onAction callback, which receives the IRibbonControl
    ''' that was clicked. The ribbon finds its callbacks by name, so renaming this Sub has to be
    ''' matched wherever the ribbon names its onAction handler.
    ''' </summary>
    Sub StrongLanguage(ByVal control As IRibbonControl)
        ' Selection.Comments is the comment collection seen through the current selection. Calling
        ' Add on it creates the comment in the selection's own document, so no separate Document
        ' reference is needed.
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        ' The Range is read once here and passed on unchanged. The comment is anchored to exactly
        ' what was selected, and no trimming to word boundaries or widening is done.
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' Comments.Add declares its Text parameter as an optional Object, so the message is held
        ' in an Object variable rather than a String.
        Dim objCommentText As Object = "Be careful in the use of overly strong, definitive language. Rarely are current or historical events, research, or peoples' behaviors easily defined by a single perspective. Be cautious in over-stating points as ꞌꞌtruthꞌꞌ or ꞌꞌprovenꞌꞌ or ꞌꞌunquestionable,ꞌꞌ as they may not only be untrue, unproven, and questionable, but may also undermine the strength of the paper."
        ' Add returns the new Comment, but the return value is not kept. Calling this twice on the
        ' same selection leaves two identical comments, because nothing checks for an existing
        ' one.
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' Drama repeats the same three steps and differs only in its literal. Any change to how
    ''' comments are anchored or added therefore has to be made in every Sub of this file, one at a
    ''' time.
    ''' </summary>
    Sub Drama(ByVal control As IRibbonControl)
        ' If no document is open, reading Selection can raise a COM exception. None of these
        ' callbacks catches it, so the exception reaches whatever invoked the ribbon action.
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' The literal is handed to Word verbatim, with no trimming, wrapping or localisation on
        ' the way to Comments.Add.
        Dim objCommentText As Object = "Colorful and dramatic language or overly creative writing undermines the strength of the paper and distracts the reader from the paper's key message. Revise this section to better support the arguments or points being made."
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' Vagueness and Casual end with the same closing sentence, but it is held in two separate
    ''' literals. Changing one message leaves the other as it was.
    ''' </summary>
    Sub Vagueness(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Vague language can diminish the overall quality of a paper and allow a reader to misunderstand key themes, points, or arguments. Revise this section to increase its clarity."
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' Casual differs from Vagueness only in its first word. The two stay independent because each
    ''' callback owns its own string.
    ''' </summary>
    Sub Casual(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Casual language can diminish the overall quality of a paper and allow a reader to misunderstand key themes, points, or arguments. Revise this section to increase its clarity."
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' The range is not inspected for quotation marks or anything else. Any selection, even one
    ''' containing no quote, receives this note.
    ''' </summary>
    Sub QuoteOveruse(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        ' Nothing here requires a non-empty selection. A collapsed insertion point yields an empty
        ' Range, and that range is handed to Add unchanged.
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Direct quotes should be used sparingly. Paraphrase and integrate this passage."
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' No author or initials are set here, so Word fills those fields of the comment from its own
    ''' user settings.
    ''' </summary>
    Sub RhetoricalQuestions(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Avoid using rhetorical questions in formal writing as they rarely add any value."
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' UnfamiliarTerm and TermOveruse both deal with terminology, yet they share no code or text.
    ''' Either one can be edited without touching the other.
    ''' </summary>
    Sub UnfamiliarTerm(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "This term is not familiar enough to use without definition. Define this term the first time you use it in text so that the reader understands the use of the term throughout the paper."
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' The selection is not searched for repeated words. The note is placed on the chosen range
    ''' whether or not a term actually recurs there.
    ''' </summary>
    Sub TermOveruse(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "The overuse of technical terms (i.e., jargon) that are unnecessary or irrelevant weakens the paper. Try to be creative in word expression and not use the same term repeatedly."
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' No text in the selection is rewritten. The example wording appears only inside the comment.
    ''' </summary>
    Sub Labelling(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' The single quotes sit inside the Visual Basic string without escaping. Only a double
        ' quote would need doubling in this literal.
        Dim objCommentText As Object = "Make sure when identifying people - especially living persons - that sensitivity is given in how they are labeled. For example, an appropriate way to address a group of people within a paper would be 'individuals who have been diagnosed with a personality disorder' rather than addressing the group as 'the personality disorder group.'"
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' The name is used with its declared spelling. A ribbon handler reference has to use that same
    ''' spelling for the callback to be found.
    ''' </summary>
    Sub RaceandEthnicitySensitivity(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Specific appropriate terms should be used in reference to ethnicity and race consistently throughout the paper."
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' GenderBias reads nothing from the selection, so it does not detect any pronoun. The comment
    ''' appears wherever the user has placed the selection.
    ''' </summary>
    Sub GenderBias(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' The spaced periods are separate literal characters of the message, not a single ellipsis
        ' character.
        Dim objCommentText As Object = "Rewrite this passage to remove the masculine pronoun that refers to both sexes. This can be done through the use of articles (e.g., a police officer) or plural nouns (e.g., when police officers . . ., they . . .)."
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' Plagiarism passes a long, multi-sentence text in one Add call. The whole passage, including
    ''' its four lettered cases, becomes a single comment body rather than separate comments.
    ''' </summary>
    Sub Plagiarism(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' The typographic apostrophes in this literal are stored in the comment exactly as
        ' written.
        Dim objCommentText As Object = "This passage appears to be plagiarized. Plagiarism includes: a) failing to cite another’s work when you have used that person’s ideas; b) copying another’s work or just changing a word or two in a passage or phrase (even if you cite it); c) copying another’s work without appropriate quotation citation; or d) copying your own work without appropriate citation. Make sure that your paper does not contain plagiarism."
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' Capitalize through TitlesandHeadings1 only comment on letter case. The selected characters
    ''' keep their case, because no Range text or Font property is written.
    ''' </summary>
    Sub Capitalize(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Capitalize this word."
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' DoNotCapitalize and LowerCase ask for similar changes in different words. Each has its own
    ''' literal and its own callback.
    ''' </summary>
    Sub DoNotCapitalize(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Do not use capital letters in this instance."
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' AllCaps leaves the range's font caps setting untouched. The request exists only in the
    ''' comment.
    ''' </summary>
    Sub AllCaps(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Capitalize all of these letters."
        objComments.Add(objRange, objCommentText)
    End Sub
    Sub LowerCase(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Use lower case letters."
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' The rule for sentence case is spelled out inside the literal, since the comment is all this
    ''' action leaves in the document.
    ''' </summary>
    Sub SentenceCase(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Use sentence case capitalization for this phrase (i.e., capitalize the first word and any proper nouns)."
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' The parenthetical shows title case by example. Its capital letters are part of the literal
    ''' and carry the meaning, so they have to be kept when the text is edited.
    ''' </summary>
    Sub TitleCase(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Use title case capitalization for this phrase (i.e., Capitalize the First Word and all Major Words in this Phrase)."
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' Like the other capitalization notes, this one attaches to the current Range whether or not
    ''' that range holds a proper noun or trade name.
    ''' </summary>
    Sub ProperNounsTradeNames1(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Capitalization is required for major words in proper nouns and trade names."
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' The paragraph's style is not read, so this note is not limited to actual headings.
    ''' </summary>
    Sub TitlesandHeadings1(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Capitalization is required in major words of titles and headings."
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' LeftAlign, Center, RightAlign and Justify add alignment notes without reading the
    ''' paragraph's current alignment. A note can therefore ask for the alignment the text already
    ''' has.
    ''' </summary>
    Sub LeftAlign(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Ensure that text is left-aligned."
        objComments.Add(objRange, objCommentText)
    End Sub
    Sub Center(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Center this text."
        objComments.Add(objRange, objCommentText)
    End Sub
    Sub RightAlign(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Right-align this text."
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' The note asks for full justification, but the paragraph format itself is not changed.
    ''' </summary>
    Sub Justify(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Apply full justification to this text."
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' The formatting is left untouched. Only a comment asking for its removal is added.
    ''' </summary>
    Sub ClearFormatting1(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Please remove all formatting (different font faces, sized, bold, etc.) from this text."
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' Bold1, Italicize and Underline1 each leave a one-word instruction. The range's own bold,
    ''' italic and underline settings are not changed.
    ''' </summary>
    Sub Bold1(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Bold."
        objComments.Add(objRange, objCommentText)
    End Sub
    Sub Italicize(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Italicize."
        objComments.Add(objRange, objCommentText)
    End Sub
    Sub Underline1(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Underline."
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' No font size is read, so the comment is the same whether the selection is already larger or
    ''' smaller than the surrounding text.
    ''' </summary>
    Sub FontSizeBigger(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Increase the size of this selection to differentiate it from the surrounding text."
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' FontSizeSmaller mirrors FontSizeBigger with the opposite request, and both use the same
    ''' anchoring.
    ''' </summary>
    Sub FontSizeSmaller(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Decrease the size of this selection to differentiate it from the surrounding text."
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' The range's font name is not inspected, so the note appears whatever font the selection
    ''' uses.
    ''' </summary>
    Sub FontFaceComplicated(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "This font is too complicated or fancy for use in an academic paper. Please select a more appropriate font, such as Times New Roman."
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' Unlike FontFaceComplicated, this message names no font. It points the reader back to the
    ''' assignment's own instructions instead.
    ''' </summary>
    Sub FontFaceReRead(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Your font appears to be incorrect. Please re-read the assignment instructions to correct this error."
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' Nice through ReallyGoodWord add praise. Because each call creates a separate comment, praise
    ''' and corrections can sit side by side on the same range.
    ''' </summary>
    Sub Nice(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Nice."
        objComments.Add(objRange, objCommentText)
    End Sub
    Sub Good(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Good."
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' The exclamation mark belongs to the message text. Word shows it as part of the comment body.
    ''' </summary>
    Sub Excellent(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Excellent!"
        objComments.Add(objRange, objCommentText)
    End Sub
    Sub GreatPoint(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Great point!"
        objComments.Add(objRange, objCommentText)
    End Sub
    Sub Ilike(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "I really like this!"
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' This note uses the same anchoring as the others. Praising a single word or a whole paragraph
    ''' depends only on how much the user selected.
    ''' </summary>
    Sub GoodRationale(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Good line of thinking."
        objComments.Add(objRange, objCommentText)
    End Sub
    Sub NiceSentence(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Nice sentence."
        objComments.Add(objRange, objCommentText)
    End Sub
    Sub ReallyGoodWord(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Really good word choice!"
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' Elaborate asks for more text but inserts none. The range content stays exactly as selected.
    ''' </summary>
    Sub Elaborate(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Elaborate on this a bit more."
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' EditDelete through EditAngleBracket2 are edit marks. Each one describes a change in its
    ''' comment and never performs it, so the selected text stays in place.
    ''' </summary>
    Sub EditDelete(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Delete."
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' No space is inserted. The comment only marks the spot covered by the current selection.
    ''' </summary>
    Sub EditAddSpace(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Add a space here."
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' The range is not searched for double spaces. The note is placed on whatever is selected,
    ''' even if that holds no extra space.
    ''' </summary>
    Sub EditRemoveextraspace(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "There is an unnecessary space here; delete it."
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' EditPeriod through EditEmDash each name one punctuation mark. None of them replaces or
    ''' inserts that mark.
    ''' </summary>
    Sub EditPeriod(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Use a period here."
        objComments.Add(objRange, objCommentText)
    End Sub
    Sub EditComma(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Use a comma here."
        objComments.Add(objRange, objCommentText)
    End Sub
    Sub EditQuestionMark(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Use a question mark here."
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' The callback is found under its declared spelling. The message text itself spells the mark
    ''' correctly, and that text is the only thing Word displays.
    ''' </summary>
    Sub EditExclmationMark(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Use an exclamation mark here."
        objComments.Add(objRange, objCommentText)
    End Sub
    Sub EditColon(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Use a colon here."
        objComments.Add(objRange, objCommentText)
    End Sub
    Sub EditSemicolon(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Use a semicolon here."
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' The message names the mark in words instead of containing it, so the literal needs no
    ''' escaping.
    ''' </summary>
    Sub EditSingleQuote(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Use a single quotation mark here."
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' The mark is described in words. A literal double quote inside this string would have to be
    ''' written as two quote characters in Visual Basic.
    ''' </summary>
    Sub EditDoubleQuotation(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Use a double quotation mark here."
        objComments.Add(objRange, objCommentText)
    End Sub
    Sub EditApostrophe(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Use an apostrophe here."
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' The message names parentheses without placing any. The selected characters are left
    ''' untouched.
    ''' </summary>
    Sub EditParentheses(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Use parentheses here."
        objComments.Add(objRange, objCommentText)
    End Sub
    Sub EditBrackets(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' The square brackets are plain characters inside the string. Visual Basic gives them no
        ' special meaning in a literal.
        Dim objCommentText As Object = "Use brackets [ ] here."
        objComments.Add(objRange, objCommentText)
    End Sub
    Sub EditBraces(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' The braces inside this literal are ordinary text. Visual Basic treats braces specially
        ' only in interpolated strings prefixed with $, which this string is not.
        Dim objCommentText As Object = "Use braces { } here."
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' EditHyphen, EditEnDash and EditEmDash name the three dash forms in words, so their literals
    ''' hold only plain ASCII text.
    ''' </summary>
    Sub EditHyphen(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Use a hyphen here."
        objComments.Add(objRange, objCommentText)
    End Sub
    Sub EditEnDash(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Use an en dash here."
        objComments.Add(objRange, objCommentText)
    End Sub
    Sub EditEmDash(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Use an em dash here."
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' EditAmpersand2 through EditAngleBracket2 form the symbol group. Like the rest of the file,
    ''' each passes one fixed sentence to Comments.Add.
    ''' </summary>
    Sub EditAmpersand2(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' The ampersand is named in words here. Inside quotes it would be text anyway, not Visual
        ' Basic's concatenation operator.
        Dim objCommentText As Object = "Use an ampersand here."
        objComments.Add(objRange, objCommentText)
    End Sub
    Sub EditPercent2(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Use the percent symbol here."
        objComments.Add(objRange, objCommentText)
    End Sub
    Sub EditSlash2(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Use a slash here."
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' The message names the backslash without containing one. No escaping question arises, since a
    ''' Visual Basic literal treats a backslash as a plain character.
    ''' </summary>
    Sub EditBackslash2(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Use a backslash here."
        objComments.Add(objRange, objCommentText)
    End Sub
    Sub EditAtSymbol2(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Use the at symbol here."
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' The symbol is named rather than typed. A $ inside a plain Visual Basic literal would also
    ''' stay text, because interpolation needs a $ before the opening quote.
    ''' </summary>
    Sub EditDollarSign2(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Use a dollar sign here."
        objComments.Add(objRange, objCommentText)
    End Sub
    Sub EditAsterisk2(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Use an asterisk here."
        objComments.Add(objRange, objCommentText)
    End Sub
    Sub EditPound2(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Use the pound sign here."
        objComments.Add(objRange, objCommentText)
    End Sub
    ''' <summary>
    ''' To add a new message, add another Sub of this same shape and a ribbon control whose onAction
    ''' names it. No list or table elsewhere in this file has to be updated.
    ''' </summary>
    Sub EditAngleBracket2(ByVal control As IRibbonControl)
        Dim objComments As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim objRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim objCommentText As Object = "Use angle brackets here."
        objComments.Add(objRange, objCommentText)
    End Sub

End Class
