Imports System.Linq
Imports System.Windows.Forms
Imports Xunit

' Drives the real window as a user does: each selection or click runs the form's own handlers.
Public Class FormTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so every test gets its own window
    ''' and no selection carries over from another test.
    ''' </summary>
    Private ReadOnly form As New frmErrorCodeWizard

    Public Sub New()
        ' Showing the form raises its Load event before any test reads a control, so whatever the
        ' form sets up at load is already in place.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' This runs after every test, including the one where Cancel has already closed and
        ' disposed this form.
        form.Dispose()
    End Sub

    ' Linux, Repeatable, Reseat, Display, "Blank/No Video".
    Private Sub ComposeCRKD03()
        form.listOS.SelectedIndex = 2
        form.listFailMode.SelectedIndex = 17
        form.listServiceAction.SelectedIndex = 10
        form.rDisplay.Checked = True
        form.listFailure.SelectedIndex = 2
        ' This check makes sure the code is complete before a test goes on to change it.
        Assert.Equal("CRKD03", form.TxtErrCode.Text)
    End Sub

    Private Sub AssertStartState()
        Assert.Equal(16, form.listOS.Items.Count)
        Assert.Equal(18, form.listFailMode.Items.Count)
        Assert.Equal(15, form.listServiceAction.Items.Count)
        Assert.Equal(-1, form.listOS.SelectedIndex)
        Assert.Equal(0, form.listFailure.Items.Count)
        Assert.False(form.rDisplay.Checked)
        Assert.False(form.rReturnedUnused.Checked)
        ' An empty code with Copy and New both off is the state that both reset paths below must
        ' return to.
        Assert.Equal("", form.TxtErrCode.Text)
        Assert.False(form.btnCopy.Enabled)
        Assert.False(form.CopyToolStripMenuItem.Enabled)
        Assert.False(form.btnNew.Enabled)
        Assert.False(form.NewToolStripMenuItem.Enabled)
    End Sub

    <Fact>
    Public Sub StartFillsTheTopListsAndDisablesCopyAndNew()
        AssertStartState()
    End Sub

    <Fact>
    Public Sub ComposeEnablesCopyOnlyWhenNoPlaceholderIsLeft()
        ' One pick fills only the first character and leaves five asterisks. New turns on as soon
        ' as anything is chosen, but Copy stays off.
        form.listOS.SelectedIndex = 2
        Assert.Equal("C*****", form.TxtErrCode.Text)
        Assert.False(form.btnCopy.Enabled)
        Assert.True(form.btnNew.Enabled)

        ComposeCRKD03()
        Assert.True(form.btnCopy.Enabled)
        Assert.True(form.CopyToolStripMenuItem.Enabled)
    End Sub

    <Fact>
    Public Sub CategoryChangeRefillsSymptomsAndClearsOnlyTheDevicePart()
        ComposeCRKD03()
        ' What clearing the list raises when it holds a selection.
        form.listFailure.SelectedIndex = -1
        ' Changing the category keeps the first three characters and turns the last three back
        ' into asterisks. Copy turns off again because placeholders are back.
        form.rPower.Checked = True
        Assert.Equal(21, form.listFailure.Items.Count)
        Assert.Equal("110/220 V Switch Not Set Properly", form.listFailure.Items(0))
        Assert.Equal("CRK***", form.TxtErrCode.Text)
        Assert.False(form.btnCopy.Enabled)
    End Sub

    <Fact>
    Public Sub PartReturnedUnusedGivesTheFixedCodeUntilATopListIsPicked()
        ComposeCRKD03()
        ' The fixed code counts as complete, so Copy turns on. The OS pick is also cleared.
        form.rReturnedUnused.Checked = True
        Assert.Equal("JNMG08", form.TxtErrCode.Text)
        Assert.True(form.btnCopy.Enabled)
        Assert.Equal(-1, form.listOS.SelectedIndex)

        ' Picking a service action unchecks the fixed option. Only this pick's character stays, so
        ' the earlier OS and fail-mode picks are gone as well.
        form.listServiceAction.SelectedIndex = 1
        Assert.False(form.rReturnedUnused.Checked)
        Assert.Equal("**B***", form.TxtErrCode.Text)
    End Sub

    <Fact>
    Public Sub CopyButtonAndMenuPutTheCodeOnTheClipboard()
        ComposeCRKD03()
        ' The clipboard is seeded with a different value so the assert proves that the click wrote
        ' the code.
        Clipboard.SetText("old")
        form.btnCopy.PerformClick()
        Assert.Equal("CRKD03", Clipboard.GetText())

        Clipboard.SetText("old")
        form.CopyToolStripMenuItem.PerformClick()
        Assert.Equal("CRKD03", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub NewButtonAndMenuBringBackTheStartState()
        ComposeCRKD03()
        form.listOS.SelectedIndex = -1
        form.btnNew.PerformClick()
        AssertStartState()

        ' This time the reset starts from the fixed-code state, which shows that New also clears
        ' that option.
        form.rReturnedUnused.Checked = True
        form.NewToolStripMenuItem.PerformClick()
        AssertStartState()
    End Sub

    <Fact>
    Public Sub CancelAndExitCloseTheWindow()
        ' Closing a form shown without a dialog disposes it, so IsDisposed confirms the window is
        ' gone.
        form.btnCancel.PerformClick()
        Assert.True(form.IsDisposed)

        ' A second window is needed because the test's own form is already disposed.
        Dim other As New frmErrorCodeWizard
        other.Show()
        other.ExitToolStripMenuItem.PerformClick()
        Assert.True(other.IsDisposed)
    End Sub

    <Fact>
    Public Sub AboutShowsNameAndVersionAndOpensAgainAfterOK()
        ' The loop runs twice to show that OK disposes the box and a later click opens a new one.
        ' Single fails if an old box is still open.
        For i = 1 To 2
            form.AboutToolStripMenuItem.PerformClick()
            Dim about = Application.OpenForms.OfType(Of AboutBox1)().Single()
            Assert.Equal("ErrorCodeWizard", about.LabelProductName.Text)
            Assert.Equal("Version 1.0.0.0", about.LabelVersion.Text)
            about.OKButton.PerformClick()
            Assert.True(about.IsDisposed)
        Next
    End Sub

End Class
