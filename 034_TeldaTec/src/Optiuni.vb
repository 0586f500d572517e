' Options form that copies five checkbox states and one menu selection colour between its controls
' and My.Settings. Load fills the controls from the settings. Apply and Save write the controls
' back, and Save also closes the form. After each load or save, a new
' FormChangesTracker.DirtyControls is built from the form. Closing asks that tracker whether
' anything changed and lets the user keep the form open.
Imports RaldeNor

Public Class Optiuni

    Private Sub saveOptions()
        With My.Settings
            .inchideFaraConfirmare = inchideFaraConfirmareCheckBox.Checked
            .AscundeIntrerupe = AscundeIntrerupeCheckBox.Checked
            .AscundePrimulPas = saltAutomatPas2CheckBox.Checked

            .exportNumaiSumeMaiMariCaZero = numaiSumeMaiMariCaZeroCheckBox.Checked
            .stergeIstoricFaraConfirmare = stergeIstoricFaraConfirmareCheckBox.Checked

            .culoareSelectieMeniu = culoareSelectieMeniuPictureBox.BackColor
        End With
        ' Rebuilding the tracker after writing means the close check starts again from the values
        ' just saved.
        dirty = New FormChangesTracker.DirtyControls(Me)
    End Sub

    Private Sub loadOptions()
        With My.Settings
            inchideFaraConfirmareCheckBox.Checked = .inchideFaraConfirmare
            AscundeIntrerupeCheckBox.Checked = .AscundeIntrerupe
            saltAutomatPas2CheckBox.Checked = .AscundePrimulPas

            numaiSumeMaiMariCaZeroCheckBox.Checked = .exportNumaiSumeMaiMariCaZero
            stergeIstoricFaraConfirmareCheckBox.Checked = .stergeIstoricFaraConfirmare

            culoareSelectieMeniuPictureBox.BackColor = .culoareSelectieMeniu
        End With
        ' The tracker is built only after every control has been filled, so the loaded values do
        ' not count as changes.
        dirty = New FormChangesTracker.DirtyControls(Me)
    End Sub

    Dim dirty As FormChangesTracker.DirtyControls

#Region "Utility functions"
    Private Sub Optiuni_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim isdirty = dirty.isCollectionDirty(Me)
        If isdirty Then
            ' Answering Yes lets the close go ahead and drops the edits.
            Dim rasp = MsgBox("Unele modificari facute nu au fost salvate. Doriti sa inchideti fara salvarea acestora ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Renunt")
            If rasp = MsgBoxResult.No Then
                ' Cancelling the close keeps the form open so the changes can still be applied.
                e.Cancel = True
            End If

        End If
    End Sub
#End Region

#Region "Form"
    Private Sub Optiuni_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        loadOptions()
    End Sub
    Private Sub renuntButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles renuntButton.Click
        Me.Close()
    End Sub

    Private Sub aplicaButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aplicaButton.Click
        saveOptions()
    End Sub

    ''' <summary>
    ''' Saving first rebuilds the tracker, so the close that follows does not prompt.
    ''' </summary>
    Private Sub salvezButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles salvezButton.Click
        saveOptions()
        Me.Close()
    End Sub

#End Region

#Region "Interfata"

    Private Sub culoareSelectieMeniuPictureBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles culoareSelectieMeniuPictureBox.Click
        Dim culoareDialog As New ColorDialog()
        ' The picked colour is only shown in the picture box here. It reaches My.Settings when
        ' Apply or Save is pressed.
        If culoareDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            culoareSelectieMeniuPictureBox.BackColor = culoareDialog.Color
        End If
    End Sub

#End Region
End Class
