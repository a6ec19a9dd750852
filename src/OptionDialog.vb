''' <summary>
''' Lets the user change settings and then keep or discard the changes. When the form loads, a
''' snapshot of seven My.Settings values is stored in a BeforeChangeOptions field. OK saves the
''' current My.Settings. Cancel writes the snapshot back into My.Settings before closing. Apply
''' saves and then takes a new snapshot, so the snapshot always reflects the opening or last-applied
''' state.
''' </summary>
Public Class OptionDialog
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Save writes the My.Settings values as they stand, so OK needs no step involving the
        ' snapshot.
        My.Settings.Save()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Revert only assigns My.Settings properties and does not call Save.
        BeforeChgOptions.Revert()
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Apply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Saves as OK does and takes a new snapshot, so a later Cancel returns to these values.
        My.Settings.Save()
        BeforeChgOptions.Load()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        MessageBox.Show("表示位置をリセットしますか？", "Markup Lunguage Writer", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
    End Sub

    ''' <summary>
    ''' This is a Structure, so Load and Revert must act on this field; a copy would hold its own
    ''' snapshot.
    ''' </summary>
    Private BeforeChgOptions As New BeforeChangeOptions

    Structure BeforeChangeOptions
        Public SaveSettingsOnExit As Boolean
        Public EnableInternetAccess As Boolean
        Public EnableFTPEdit As Boolean
        Public FixToolbar As Boolean
        Public StatbarVisible As Boolean
        Public EditControlWordwrap As Boolean
        Public BrTagOnEnter As Boolean

        ''' <summary>
        ''' Copies the same seven settings that Revert writes back; a setting added to only one of
        ''' the two methods would not be restored on Cancel.
        ''' </summary>
        Public Sub Load()
            SaveSettingsOnExit = My.Settings.SaveSettingsOnExit
            EnableInternetAccess = My.Settings.EnableInternetAccess
            EnableFTPEdit = My.Settings.EnableFTPEdit
            FixToolbar = My.Settings.FixToolbar
            StatbarVisible = My.Settings.StatbarVisible
            EditControlWordwrap = My.Settings.EditControlWordWrap
            BrTagOnEnter = My.Settings.BrTagOnEnter
        End Sub

        Public Sub Revert()
            My.Settings.SaveSettingsOnExit = SaveSettingsOnExit
            My.Settings.EnableInternetAccess = EnableInternetAccess
            My.Settings.EnableFTPEdit = EnableFTPEdit
            My.Settings.FixToolbar = FixToolbar
            My.Settings.StatbarVisible = StatbarVisible
            My.Settings.EditControlWordWrap = EditControlWordwrap
            My.Settings.BrTagOnEnter = BrTagOnEnter
        End Sub
    End Structure

    Private Sub OptionDialog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Taking the snapshot at load gives Cancel the values from when the dialog opened.
        BeforeChgOptions.Load()
    End Sub
End Class
