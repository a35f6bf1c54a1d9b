' About dialog that shows the executing assembly's file version after a resource-string prefix and
' sizes itself around the OK button when it loads. The two link handlers close the dialog and then
' pass a resource-string target to OpenLink, which starts it as a process.
Imports System.Reflection

Namespace App.Dialogs
Partial Friend Class AboutBox

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub OkButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OkButton.Click
        Close()
    End Sub

    Private Sub AboutBox_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        VersionLabel.Text = ResourceStrings.GetString(993) & GetFileVersion()
        ' The client area is sized to the OK button's right edge plus a 20-pixel margin. Height
        ' also adds the caption height, so if Bottom is 200 and the caption is 23, Height becomes
        ' 243.
        Me.Width = OkButton.Right + 20
        Me.Height = OkButton.Bottom + SystemInformation.CaptionHeight + 20
    End Sub

    Private Sub WebLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WebLink.Click
        Close()
        ' The handler keeps running after Close, so the link still opens.
        Me.OpenLink(ResourceStrings.GetString(1010))
    End Sub

    Private Sub MailLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MailLink.Click
        Close()
        Me.OpenLink(ResourceStrings.GetString(1059))
    End Sub

    ''' <summary>
    ''' Any exception from starting the process is discarded, and Finally releases the Process
    ''' object whether or not Start succeeded.
    ''' </summary>
    Private Sub OpenLink(ByVal target As String)
        Dim linkProcess As Process = Nothing
        Try
            linkProcess = New Process()
            linkProcess.StartInfo.FileName = target
            linkProcess.StartInfo.WindowStyle = ProcessWindowStyle.Maximized
            linkProcess.Start()
        Catch ex As Exception
        Finally
            If linkProcess IsNot Nothing Then
                linkProcess.Close()
                linkProcess.Dispose()
                linkProcess = Nothing
            End If
        End Try
    End Sub

    Private Function GetFileVersion() As String
        Dim version As String
        Dim currentAssembly As Assembly = Assembly.GetExecutingAssembly()
        Dim attr As Attribute = Nothing
        Try
            ' This fallback string is kept when no AssemblyFileVersionAttribute is found or when
            ' reading the attributes throws.
            version = ResourceStrings.GetString(1110)
            For Each attr In currentAssembly.GetCustomAttributes(False)
                If TypeOf attr Is AssemblyFileVersionAttribute Then
                    version = CType(attr, AssemblyFileVersionAttribute).Version
                    Exit For
                End If
            Next
        Catch ex As Exception
            version = ResourceStrings.GetString(1110)
        Finally
            If attr IsNot Nothing Then
                attr = Nothing
            End If
        End Try
        Return version
    End Function

End Class
End Namespace
