' Stand-in for the ActiveX HTML editor AxrmpHTML.AxHTMLed and its enum rmpHTML.ed_InsertType, which cannot
' run here (no ActiveX). It is a plain text box over the HTML source, with the members PageEditor,
' TemplateEditor and Templates call. BaseURL, LocalImageStore, LocalizationFile,
' AlwaysConvertUnicodeCharacters, the licence key and OcxState are kept but change nothing: the source is
' edited as it is, so no image path is rewritten.
' The text box sits inside the control rather than being it: MDIMain's Edit menu calls the editor's own
' cut/copy/paste and then also works on the form's active control when that is a TextBox, which would
' do each twice.
Namespace Global.AxrmpHTML

    Public Class AxHTMLed
        Inherits UserControl
        Implements System.ComponentModel.ISupportInitialize

        ' Wrapped: Mono lays out one long unwrapped line very slowly.
        Private ReadOnly _box As New TextBox With {.Multiline = True, .ScrollBars = ScrollBars.Vertical, .AcceptsTab = True,
                                                   .AcceptsReturn = True, .MaxLength = Integer.MaxValue, .Dock = DockStyle.Fill}

        Public Sub New()
            Controls.Add(_box)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Public Property OcxState As AxHost.State
        Public Property BaseURL As String
        Public Property LocalImageStore As String
        Public Property LocalizationFile As String
        Public Property AlwaysConvertUnicodeCharacters As Boolean

        Public Sub setLicenceKey(ByVal key As String)
        End Sub

        ''' <summary>True while the text box inside has the focus (the callers cut, copy and paste only then).</summary>
        Public Shadows ReadOnly Property Focused As Boolean
            Get
                Return _box.Focused
            End Get
        End Property

        Public Shadows Function Focus() As Boolean
            Return _box.Focus()
        End Function

        Public Property DocumentHTML As String
            Get
                Return _box.Text
            End Get
            Set(ByVal value As String)
                _box.Text = value
            End Set
        End Property

        Public Property EditorEnabled As Boolean
            Get
                Return Not _box.ReadOnly
            End Get
            Set(ByVal value As Boolean)
                _box.ReadOnly = Not value
            End Set
        End Property

        ''' <summary>Puts the HTML source in place of the selection.</summary>
        Public Sub InsertAtCursor(ByVal html As String, ByVal insertType As Global.rmpHTML.ed_InsertType)
            _box.SelectedText = html
        End Sub

        Public Sub cut_document()
            _box.Cut()
        End Sub

        Public Sub copy_document()
            _box.Copy()
        End Sub

        Public Sub paste_document()
            _box.Paste()
        End Sub

        Public Sub Open_document(ByVal path As String, ByVal flag As Boolean)
            _box.Text = IO.File.ReadAllText(path)
        End Sub

        ''' <summary>Writes the source at once (TemplateEditor reads the file back straight after).</summary>
        Public Sub Save_document(ByVal path As String, ByVal flag As Boolean)
            IO.File.WriteAllText(path, _box.Text)
        End Sub
    End Class

End Namespace

Namespace Global.rmpHTML

    Public Enum ed_InsertType
        rmp_InsertHTML = 2
    End Enum

End Namespace
