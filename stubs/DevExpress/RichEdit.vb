' Stand-in for DevExpress XtraRichEdit, written for CyveNia (not DevExpress's code).
' A RichEditControl is a RichTextBox that loads and saves its document as plain text.
Imports System.IO
Imports System.Text

Namespace DevExpress.XtraRichEdit

    Public Enum DocumentFormat
        PlainText
    End Enum

    ''' <summary>
    ''' Inherits RichTextBox, unlike the DevExpress RichEditControl, which is not a RichTextBox, so
    ''' every RichTextBox member is also reachable on this control.
    ''' </summary>
    Public Class RichEditControl
        Inherits RichTextBox

        Private ReadOnly _document As API.Native.Document

        Public Sub New()
            _document = New API.Native.Document(Me)
        End Sub

        Public ReadOnly Property Document As API.Native.Document
            Get
                Return _document
            End Get
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraRichEdit.API.Native

    Public Class Document
        Private ReadOnly box As RichTextBox

        Friend Sub New(box As RichTextBox)
            Me.box = box
        End Sub

        ''' <summary>
        ''' The format argument is ignored, and the whole file is always read as UTF-8 text into the
        ''' box, whereas DevExpress reads the file in the format it is given.
        ''' </summary>
        Public Sub LoadDocument(fileName As String, format As DocumentFormat)
            box.Text = File.ReadAllText(fileName, Encoding.UTF8)
        End Sub

        ''' <summary>
        ''' The format argument is ignored here too, and the box's plain text is always written as
        ''' UTF-8 without a byte order mark, whereas DevExpress writes the format it is given.
        ''' </summary>
        Public Sub SaveDocument(fileName As String, format As DocumentFormat)
            File.WriteAllText(fileName, box.Text, New UTF8Encoding(False))
        End Sub

        Public Sub AppendText(text As String)
            box.AppendText(text)
        End Sub

        Public Sub BeginUpdate()
            box.SuspendLayout()
        End Sub

        Public Sub EndUpdate()
            box.ResumeLayout()
        End Sub
    End Class

End Namespace

' The program imports this namespace but uses no type of it; it holds one type so that the namespace exists.
Namespace DevExpress.XtraRichEdit.Commands
    Public NotInheritable Class NamespacePlaceholder
    End Class
End Namespace

' Ribbon pages, groups, items and controllers the program only declares: empty, on the bars' own types.
Namespace DevExpress.XtraRichEdit.UI

    ''' <summary>
    ''' Each of these items has an empty body and is bound to no command, so clicking it does
    ''' nothing, unlike DevExpress, where a bar controller links such items to the control's
    ''' commands.
    ''' </summary>
    Public Class AddSpacingAfterParagraphItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class AddSpacingBeforeParagraphItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class CapitalizeEachWordCaseItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ChangeFontBackColorItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ChangeFontColorItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ChangeFontNameItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ChangeFontSizeItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ChangeParagraphBackColorItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ChangeParagraphLineSpacingItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ChangeTextCaseItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ClearFormattingItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ClipboardRibbonPageGroup : Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class CopyItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class CutItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class DecreaseIndentItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class EditingRibbonPageGroup : Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class FileNewItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class FileOpenItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class FileSaveAsItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class FileSaveItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class FindItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class FontSizeDecreaseItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class FontSizeIncreaseItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class GalleryChangeStyleItem : Inherits DevExpress.XtraBars.RibbonGalleryBarItem : End Class
    Public Class HomeRibbonPage : Inherits DevExpress.XtraBars.Ribbon.RibbonPage : End Class
    Public Class IncreaseIndentItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class MakeTextLowerCaseItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class MakeTextUpperCaseItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class PasteItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class PasteSpecialItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class PrintItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class PrintPreviewItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class QuickPrintItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class RedoItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class RemoveSpacingAfterParagraphItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class RemoveSpacingBeforeParagraphItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ReplaceItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class RichEditBarController : Inherits System.ComponentModel.Component : End Class
    Public Class SetDoubleParagraphSpacingItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetSesquialteralParagraphSpacingItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetSingleParagraphSpacingItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ShowLineSpacingFormItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleBulletedListItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleFontBoldItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleFontDoubleStrikeoutItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleFontDoubleUnderlineItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleFontItalicItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleFontStrikeoutItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleFontSubscriptItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleFontSuperscriptItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleFontUnderlineItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleMultiLevelListItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleNumberingListItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleParagraphAlignmentCenterItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleParagraphAlignmentJustifyItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleParagraphAlignmentLeftItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleParagraphAlignmentRightItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleShowWhitespaceItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleTextCaseItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class UndoItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class

End Namespace

Namespace DevExpress.XtraRichEdit.Design

    Public Class RepositoryItemRichEditFontSizeEdit : Inherits DevExpress.XtraEditors.Repository.RepositoryItemComboBox : End Class

End Namespace
