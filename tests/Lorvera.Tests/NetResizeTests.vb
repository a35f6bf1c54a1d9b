Imports System.ComponentModel
Imports App.Dialogs
Imports Brarevia.NetResize

Public Class NetResizeTests
    ''' <summary>
    ''' A form of the test's own, with the component dropped on it as the designer does.
    ''' </summary>
    Private Class HostForm
        Inherits Form
        Private ReadOnly components As New Container
        Friend ReadOnly Resizer As NetResize
        Friend ReadOnly Box As New Button

        Sub New(ByVal formName As String, ByVal saveLayout As Boolean)
            Resizer = New NetResize(components)
            CType(Resizer, ISupportInitialize).BeginInit()
            SuspendLayout()
            Box.SetBounds(20, 10, 100, 40)
            Box.Font = New Font("Arial", 8.0!)
            Controls.Add(Box)
            ' As in the designer's code: the component takes its form before the form's size is
            ' set, and that size becomes the original the ratios are measured against.
            Resizer.AutoSaveLayout = saveLayout
            Resizer.ParentControl = Me
            ClientSize = New Size(200, 100)
            StartPosition = FormStartPosition.Manual
            Name = formName
            CType(Resizer, ISupportInitialize).EndInit()
            ResumeLayout(False)
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then components.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Private Shared Sub CloseNotices()
        For Each notice As Form In Application.OpenForms.OfType(Of AboutBox)().ToList()
            notice.Close()
        Next
    End Sub

    <Fact>
    Public Sub ControlsRescaleWithTheHostedForm()
        Using host As New HostForm("ResizeHost", False)
            host.ClientSize = New Size(400, 200)
            Assert.Equal(New Rectangle(40, 20, 200, 80), host.Box.Bounds)
            Assert.Equal(16.0!, host.Box.Font.Size)
            host.ClientSize = New Size(200, 100)
            Assert.Equal(New Rectangle(20, 10, 100, 40), host.Box.Bounds)
        End Using
    End Sub

    <Fact>
    Public Sub FontScalePercentDampsTheFontGrowth()
        Using host As New HostForm("ScaleHost", False)
            host.Resizer.FontScalePercent = 50
            host.ClientSize = New Size(400, 200)
            ' Ratio 2 grows 8 points by half of the extra 100 percent.
            Assert.Equal(12.0!, host.Box.Font.Size)
            host.Resizer.FontScalePercent = 101
            Assert.Equal(50, host.Resizer.FontScalePercent)
        End Using
    End Sub

    <Fact>
    Public Sub AutoSaveLayoutRestoresBoundsAndFontScale()
        Dim formName As String = "LayoutHost" & Guid.NewGuid().ToString("N")
        Using first As New HostForm(formName, True)
            first.Show()
            Pump(100)
            first.Bounds = New Rectangle(50, 60, 320, 220)
            first.Resizer.FontScalePercent = 40
            first.Close()
        End Using
        Using second As New HostForm(formName, True)
            second.Show()
            Pump(100)
            Assert.Equal(New Rectangle(50, 60, 320, 220), second.Bounds)
            Assert.Equal(40, second.Resizer.FontScalePercent)
            second.Close()
        End Using
        CloseNotices()
        DeleteSetting("Lorvera.Tests", formName)
    End Sub

    <Fact>
    Public Sub TheLicenceNoticeShowsWhenTheHostedFormIsShown()
        CloseNotices()
        Using host As New HostForm("NoticeHost", False)
            host.Show()
            Pump(100)
            Assert.Single(Application.OpenForms.OfType(Of AboutBox)())
            host.Close()
        End Using
        CloseNotices()
    End Sub
End Class
