' Stand-in for the parts of Microsoft.VisualBasic.Compatibility that Lorvera's forms call: the
' VB6 control arrays (SetIndex and the index), FileListBox and VB6.Format.
Imports System.ComponentModel
Imports System.IO

Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Module Support
        Public Function Format(ByVal expression As Object, Optional ByVal style As String = "") As String
            Return Strings.Format(expression, style)
        End Function
    End Module

    ''' <summary>
    ''' A VB6 control array: the designer gives each member its index with SetIndex, and the
    ''' form reads a member back by that index.
    ''' </summary>
    Public MustInherit Class ControlArray(Of T As Control)
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly members As New Dictionary(Of Short, T)

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Short) As T
            Get
                Return members(index)
            End Get
        End Property

        Public Sub SetIndex(ByVal control As T, ByVal index As Short)
            members(index) = control
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ButtonArray
        Inherits ControlArray(Of Button)
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class CheckBoxArray
        Inherits ControlArray(Of CheckBox)
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class LabelArray
        Inherits ControlArray(Of Label)
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class RadioButtonArray
        Inherits ControlArray(Of RadioButton)
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class TextBoxArray
        Inherits ControlArray(Of TextBox)
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    ''' <summary>
    ''' Lists the files of Path that match Pattern; hidden and system files only when Hidden and
    ''' System are set. Path starts as the current directory, and Refresh lists the folder again.
    ''' </summary>
    Public Class FileListBox
        Inherits ListBox

        Private folder As String = Directory.GetCurrentDirectory()
        Private mask As String = "*.*"
        Private showHidden As Boolean
        Private showSystem As Boolean
        Private listing As Boolean

        Public Sub New()
            ListFiles()
        End Sub

        Public Property Path() As String
            Get
                Return folder
            End Get
            Set(ByVal value As String)
                folder = value
                ListFiles()
            End Set
        End Property

        Public Property Pattern() As String
            Get
                Return mask
            End Get
            Set(ByVal value As String)
                ' In VB6 a Pattern may hold several masks joined by semicolons, such as
                ' "*.txt;*.doc"; this stub passes the whole string to Directory.GetFiles as one
                ' mask, so such a list does not match the files of each mask.
                mask = value
                ListFiles()
            End Set
        End Property

        Public Property Hidden() As Boolean
            Get
                Return showHidden
            End Get
            Set(ByVal value As Boolean)
                showHidden = value
                ListFiles()
            End Set
        End Property

        Public Property System() As Boolean
            Get
                Return showSystem
            End Get
            Set(ByVal value As Boolean)
                showSystem = value
                ListFiles()
            End Set
        End Property

        Public ReadOnly Property FileName() As String
            Get
                If SelectedIndex < 0 Then Return ""
                Return CStr(Items(SelectedIndex))
            End Get
        End Property

        Public Overrides Sub Refresh()
            ListFiles()
            MyBase.Refresh()
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            If Not listing Then MyBase.OnSelectedIndexChanged(e)
        End Sub

        Private Sub ListFiles()
            listing = True
            Items.Clear()
            ' A Path that does not exist leaves the list empty here, with no error raised.
            If Directory.Exists(folder) Then
                Dim names As New List(Of String)
                For Each file As String In Directory.GetFiles(folder, mask)
                    Dim attributes As FileAttributes = IO.File.GetAttributes(file)
                    If (showHidden OrElse (attributes And FileAttributes.Hidden) = 0) AndAlso
                       (showSystem OrElse (attributes And FileAttributes.System) = 0) Then
                        names.Add(IO.Path.GetFileName(file))
                    End If
                Next
                names.Sort(StringComparer.OrdinalIgnoreCase)
                Items.AddRange(names.ToArray())
            End If
            listing = False
        End Sub
    End Class

End Namespace
