' Stand-in for the ActiveX HTML editor AxrmpHTML.AxHTMLed and its enum rmpHTML.ed_InsertType, which cannot
' run here (no ActiveX). It is a plain text box over the HTML source, with the members PageEditor,
' TemplateEditor and Templates call. BaseURL, LocalImageStore, LocalizationFile,
' AlwaysConvertUnicodeCharacters, the licence key and OcxState are kept but change nothing: the source is
' edited as it is, so no image path is rewritten.
Namespace Global.AxrmpHTML

    Public Class AxHTMLed
        Inherits TextBox
        Implements System.ComponentModel.ISupportInitialize

        Public Sub New()
            Multiline = True
            ScrollBars = ScrollBars.Vertical ' wrapped: Mono lays out one long unwrapped line very slowly
            AcceptsTab = True
            AcceptsReturn = True
            MaxLength = Integer.MaxValue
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

        Public Property DocumentHTML As String
            Get
                Return Text
            End Get
            Set(ByVal value As String)
                Text = value
            End Set
        End Property

        Public Property EditorEnabled As Boolean
            Get
                Return Not [ReadOnly]
            End Get
            Set(ByVal value As Boolean)
                [ReadOnly] = Not value
            End Set
        End Property

        ''' <summary>Puts the HTML source in place of the selection.</summary>
        Public Sub InsertAtCursor(ByVal html As String, ByVal insertType As Global.rmpHTML.ed_InsertType)
            SelectedText = html
        End Sub

        Public Sub cut_document()
            Cut()
        End Sub

        Public Sub copy_document()
            Copy()
        End Sub

        Public Sub paste_document()
            Paste()
        End Sub

        Public Sub Open_document(ByVal path As String, ByVal flag As Boolean)
            Text = IO.File.ReadAllText(path)
        End Sub

        ''' <summary>Writes the source at once (TemplateEditor reads the file back straight after).</summary>
        Public Sub Save_document(ByVal path As String, ByVal flag As Boolean)
            IO.File.WriteAllText(path, Text)
        End Sub
    End Class

End Namespace

Namespace Global.rmpHTML

    Public Enum ed_InsertType
        rmp_InsertHTML = 2
    End Enum

End Namespace
