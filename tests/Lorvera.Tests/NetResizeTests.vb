Imports System.ComponentModel
Imports App.Dialogs
Imports Brarevia.NetResize

''' <summary>
''' Each test builds its own HostForm, changes its size or the component's properties, and checks
''' the bounds, fonts or window state that result. Every test that shows its form calls CloseNotices
''' afterwards.
''' </summary>
Public Class NetResizeTests
    ''' <summary>
    ''' A form of the test's own, with the component dropped on it as the designer does.
    ''' </summary>
    Private Class HostForm
        Inherits Form
        ''' <summary>
        ''' This is the container handed to NetResize's constructor, as designer code does, and
        ''' Dispose releases it along with the form.
        ''' </summary>
        Private ReadOnly components As New Container
        ''' <summary>
        ''' It is assigned once in the constructor and exposed so the tests can set its properties
        ''' and call its form helpers.
        ''' </summary>
        Friend ReadOnly Resizer As NetResize
        ''' <summary>
        ''' Box at (20, 10, 100, 40) with an 8-point font is the plain case: at twice the client
        ''' size its bounds and its font size both double.
        ''' </summary>
        Friend ReadOnly Box As New Button
        ''' <summary>
        ''' Holder is a panel holding Inner, so a test can exclude Holder's children from scaling
        ''' and see Inner keep its own bounds.
        ''' </summary>
        Friend ReadOnly Holder As New Panel
        Friend ReadOnly Inner As New Label
        ''' <summary>
        ''' Tabs starts with an ItemSize of 40 by 20, so the tests can check how tab headers scale.
        ''' </summary>
        Friend ReadOnly Tabs As New TabControl

        Sub New(ByVal formName As String, ByVal saveLayout As Boolean)
            Resizer = New NetResize(components)
            ' BeginInit here and EndInit after Name is set bracket the whole setup, as
            ' designer-generated code does with an ISupportInitialize component.
            CType(Resizer, ISupportInitialize).BeginInit()
            ' Layout stays suspended while controls are added, and ResumeLayout(False) at the end
            ' resumes it without forcing a layout pass.
            SuspendLayout()
            Box.SetBounds(20, 10, 100, 40)
            Box.Font = New Font("Arial", 8.0!)
            Controls.Add(Box)
            Holder.SetBounds(130, 10, 60, 40)
            Inner.SetBounds(2, 2, 20, 10)
            Holder.Controls.Add(Inner)
            Controls.Add(Holder)
            Tabs.SetBounds(20, 60, 100, 30)
            Tabs.ItemSize = New Size(40, 20)
            Controls.Add(Tabs)
            ' As in the designer's code: the component takes its form before the form's size is
            ' set, and that size becomes the original the ratios are measured against.
            Resizer.AutoSaveLayout = saveLayout
            Resizer.ParentControl = Me
            ' A 200 by 100 original gives round ratios: 400 by 200 is exactly 2 in each direction,
            ' and 220 by 110 is exactly 1.1.
            ClientSize = New Size(200, 100)
            ' With a manual start position the form's Location is what the code sets, which the
            ' layout test relies on when it compares bounds.
            StartPosition = FormStartPosition.Manual
            ' The layout test passes a unique name here and deletes the setting section of that
            ' name afterwards.
            Name = formName
            CType(Resizer, ISupportInitialize).EndInit()
            ResumeLayout(False)
        End Sub

        ''' <summary>
        ''' The container is disposed before the base form only when disposing is true, not from a
        ''' finalizer.
        ''' </summary>
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then components.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Private Shared Sub CloseNotices()
        ' ToList takes a copy first, because closing a form removes it from OpenForms while the
        ' loop is still running.
        For Each notice As Form In Application.OpenForms.OfType(Of AboutBox)().ToList()
            notice.Close()
        Next
    End Sub

    <Fact>
    Public Sub ControlsRescaleWithTheHostedForm()
        ' False keeps the component from saving or restoring a layout, so only the sizes set here
        ' apply.
        Using host As New HostForm("ResizeHost", False)
            ' With erChildren set on Holder, Holder itself still scales but the controls inside it
            ' do not.
            host.Resizer.ExcludedResize(host.Holder, NetResize.ExcludedResizeEnum.erChildren) = True
            ' Ratio 2: Box (20, 10, 100, 40) becomes (40, 20, 200, 80), and its 8-point font
            ' becomes 16.
            host.ClientSize = New Size(400, 200)
            Assert.Equal(New Rectangle(40, 20, 200, 80), host.Box.Bounds)
            Assert.Equal(16.0!, host.Box.Font.Size)
            ' A panel whose children are excluded scales, and its children keep their bounds.
            Assert.Equal(New Rectangle(260, 20, 120, 80), host.Holder.Bounds)
            Assert.Equal(New Rectangle(2, 2, 20, 10), host.Inner.Bounds)
            ' Going back to 200 by 100 gives back the exact original bounds, so each size is
            ' measured from the original and not from the last size.
            host.ClientSize = New Size(200, 100)
            Assert.Equal(New Rectangle(20, 10, 100, 40), host.Box.Bounds)
            ' Tab headers grow by a small enlargement as it is, not by a whole number.
            host.ClientSize = New Size(220, 110)
            ' 220 / 200 = 1.1, so 40 by 20 becomes 44 by 22.
            Assert.Equal(New Size(44, 22), host.Tabs.ItemSize)
            ' Setting the original takes the current size as the reference the ratios start from.
            host.Resizer.OriginalFormClientRectangle = host.ClientRectangle
            ' From the new reference of 220 by 110 the ratio is 2, and the expected 80 by 40 is
            ' twice the original 40 by 20, not twice 44 by 22.
            host.ClientSize = New Size(440, 220)
            Assert.Equal(New Size(80, 40), host.Tabs.ItemSize)
        End Using
    End Sub

    <Fact>
    Public Sub FontScalePercentDampsTheFontGrowth()
        Using host As New HostForm("ScaleHost", False)
            host.Resizer.FontScalePercent = 50
            host.ClientSize = New Size(400, 200)
            ' Ratio 2 grows 8 points by half of the extra 100 percent.
            Assert.Equal(12.0!, host.Box.Font.Size)
            ' 101 is not kept: reading the property back still gives the earlier 50.
            host.Resizer.FontScalePercent = 101
            Assert.Equal(50, host.Resizer.FontScalePercent)
        End Using
    End Sub

    <Fact>
    Public Sub AutoSaveLayoutRestoresBoundsAndFontScale()
        ' The GUID suffix gives a name that no earlier run has saved under, so the first form
        ' starts without a restored layout.
        Dim formName As String = "LayoutHost" & Guid.NewGuid().ToString("N")
        Using first As New HostForm(formName, True)
            first.Show()
            ' Pumping lets the Show-time handlers run before the bounds are changed.
            Pump(100)
            first.Bounds = New Rectangle(50, 60, 320, 220)
            first.Resizer.FontScalePercent = 40
            ' Closing the first form is what must store the bounds and the percent, because the
            ' second form reads them back.
            first.Close()
        End Using
        ' A new form with the same name must come up with the first form's bounds and percent.
        Using second As New HostForm(formName, True)
            second.Show()
            Pump(100)
            Assert.Equal(New Rectangle(50, 60, 320, 220), second.Bounds)
            Assert.Equal(40, second.Resizer.FontScalePercent)
            second.Close()
        End Using
        CloseNotices()
        ' DeleteSetting removes this run's section under the tests' application name, so no entry
        ' is left behind.
        DeleteSetting("Lorvera.Tests", formName)
    End Sub

    <Fact>
    Public Sub TheLicenceNoticeShowsWhenTheHostedFormIsShown()
        ' Notices left open by earlier tests are closed first, so Single counts only the one this
        ' form opens.
        CloseNotices()
        Using host As New HostForm("NoticeHost", False)
            host.Show()
            Pump(100)
            Assert.Single(Application.OpenForms.OfType(Of AboutBox)())
            host.Close()
        End Using
        CloseNotices()
    End Sub
    <Fact>
    Public Sub CtrlShiftZOpensTheFontScaleDialogThatSetsThePercent()
        ' A Timer plays the user, because the key press opens the dialog from inside the Raise
        ' call; its Tick finds the dialog among the open forms.
        Using host As New HostForm("DialogHost", False), user As New Timer With {.Interval = 300}
            ' No scale restored from an earlier run.
            host.Resizer.FontScaleSaveRestore = False
            host.Show()
            host.ClientSize = New Size(400, 200)
            AddHandler user.Tick, Sub()
                                      For Each dialog As FontSizeDialog In Application.OpenForms.OfType(Of FontSizeDialog)().ToList()
                                          ' The timer is stopped before the clicks, so a later
                                          ' tick cannot click a second time.
                                          user.Stop()
                                          dialog.DownButton.PerformClick()
                                          dialog.DownButton.PerformClick()
                                          dialog.CloseButton.PerformClick()
                                      Next
                                  End Sub
            user.Start()
            ' Z combined with Shift and Control is Ctrl+Shift+Z.
            Raise(host, "OnKeyDown", New KeyEventArgs(Keys.Z Or Keys.Shift Or Keys.Control))
            ' 98 is two steps down, which is what the two DownButton clicks must leave.
            Assert.Equal(98, host.Resizer.FontScalePercent)
            host.Close()
        End Using
        CloseNotices()
    End Sub

    <Fact>
    Public Sub FormHelpersCenterRestoreFadeShowAndPaintTheForm()
        Using host As New HostForm("HelperHost", False)
            NetResize.ShowForm(host)
            Pump(100)
            Dim original As Rectangle = host.Bounds
            ' The expected location halves the free width and height of the primary working area
            ' with integer division.
            host.Resizer.FormCenter()
            Dim area As Rectangle = Screen.PrimaryScreen.WorkingArea
            Assert.Equal(New Point((area.Width - host.Width) \ 2, (area.Height - host.Height) \ 2), host.Location)
            ' FormRestore must bring back the bounds taken just after ShowForm, not this 500 by
            ' 300 window.
            host.Bounds = New Rectangle(5, 5, 500, 300)
            host.Resizer.FormRestore()
            Assert.Equal(original, host.Bounds)
            ' Fading out must leave the form hidden, and fading in must make it visible again at
            ' full opacity 1.0.
            host.Resizer.FormFadeOut()
            Assert.False(host.Visible)
            host.Resizer.FormFadeIn()
            Assert.True(host.Visible)
            Assert.Equal(1.0, host.Opacity)
            host.Resizer.GradientStartColor = Color.Red
            host.Resizer.GradientEndColor = Color.Blue
            ' The gradient runs from red to blue top to bottom, so in the 100-pixel-high client,
            ' row 2 is redder and row 97 is bluer.
            host.Resizer.GradientEnabled = True
            Using picture As New Bitmap(host.ClientSize.Width, host.ClientSize.Height)
                host.DrawToBitmap(picture, New Rectangle(Point.Empty, host.ClientSize))
                Assert.True(picture.GetPixel(150, 2).R > picture.GetPixel(150, 2).B)
                Assert.True(picture.GetPixel(150, 97).B > picture.GetPixel(150, 97).R)
            End Using
            host.Close()
        End Using
        CloseNotices()
    End Sub
End Class
