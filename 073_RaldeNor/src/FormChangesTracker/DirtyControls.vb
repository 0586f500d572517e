' Tracks whether the user has changed input controls on a form. The constructor walks the
' container and every nested control and records a snapshot of each text box, check box, radio
' button, combo box and picture box colour. isCollectionDirty later walks a control tree and
' matches each control to its snapshot entry by name. It sets the dirty flag and collects changed
' controls, which getDirtyControls returns. CleanUp clears the flag and the change list but keeps
' the snapshot.
Namespace FormChangesTracker
    Public Class DirtyControls
        ''' <summary>
        ''' Only isCollectionDirty sets this flag and only CleanUp clears it, so it accumulates
        ''' across calls.
        ''' </summary>
        Private m_isDirty As Boolean
        Private m_initialValues As List(Of ControlInfo)
        Private m_containerControl As ContainerControl
        Private m_dirtyControls As List(Of ControlInfo)


        ''' <summary>
        ''' constructor 
        ''' </summary>
        ''' <param name="_container">container control</param>
        Public Sub New(ByVal _container As ContainerControl)
            m_containerControl = _container
            m_isDirty = False
            m_initialValues = New List(Of ControlInfo)
            m_dirtyControls = New List(Of ControlInfo)

            getControlsStatus(_container)
        End Sub
        ''' <summary>
        ''' Reset
        ''' </summary>
        Public Sub CleanUp()
            m_isDirty = False
            m_dirtyControls = New List(Of ControlInfo)
        End Sub
        ''' <summary>
        ''' Returns the modified controls
        ''' </summary>
        Public Function getDirtyControls() As List(Of ControlInfo)
            Return m_dirtyControls
        End Function
        ''' <summary>
        ''' get control name, type and value (for querying)
        ''' </summary>
        Public Function getControlsStatus(ByVal ctl As Control) As List(Of ControlInfo)
            ' Each recursive call adds to the same m_initialValues list, so the returned list
            ' holds the whole subtree.
            For Each c As Control In ctl.Controls

                If TypeOf (c) Is TextBox Then
                    m_initialValues.Add(New ControlInfo(c.Name, c.GetType, c.Text))
                ElseIf TypeOf (c) Is CheckBox Then
                    m_initialValues.Add(New ControlInfo(c.Name, c.GetType, CType(c, CheckBox).Checked))
                ElseIf TypeOf (c) Is RadioButton Then
                    m_initialValues.Add(New ControlInfo(c.Name, c.GetType, CType(c, RadioButton).Checked))
                ElseIf TypeOf (c) Is ComboBox Then
                    ' Only the selected position is recorded, so text typed without a selection is
                    ' not tracked.
                    m_initialValues.Add(New ControlInfo(c.Name, c.GetType, CType(c, ComboBox).SelectedIndex))
                ElseIf TypeOf (c) Is PictureBox Then
                    ' The colour is kept as its ToString text, and the later comparison uses that
                    ' same text form.
                    m_initialValues.Add(
                        New ControlInfo(c.Name, c.GetType, CType(c, PictureBox).BackColor.ToString))
                End If

                If c.Controls.Count > 0 Then
                    getControlsStatus(c)
                End If
            Next

            Return m_initialValues
        End Function
        Public Function isCollectionDirty(ByVal parent As Control) As Boolean


            For Each c As Control In parent.Controls
                ' Find returns the first entry whose Name matches. Controls that share a name, or
                ' have no name, are all compared against that one entry.
                Dim aux As ControlInfo = m_initialValues.Find(Function(e) e.Name = c.Name)
                Dim result As Boolean = False
                If aux IsNot Nothing Then
                    If TypeOf (c) Is TextBox Then
                        result = Not (aux.Value = c.Text)
                        If result Then
                            ' Each call appends again, so checking twice without CleanUp lists the
                            ' same changed control twice.
                            m_dirtyControls.Add(New ControlInfo(c.Name, c.GetType, c.Text))
                        End If
                    ElseIf TypeOf (c) Is CheckBox Then
                        result = Not (CBool(aux.Value) = CType(c, CheckBox).Checked)
                        If result Then
                            m_dirtyControls.Add(New ControlInfo(c.Name, c.GetType, CType(c, CheckBox).Checked))
                        End If
                    ElseIf TypeOf (c) Is RadioButton Then
                        result = Not (CBool(aux.Value) = CType(c, RadioButton).Checked)
                        If result Then
                            m_dirtyControls.Add(New ControlInfo(c.Name, c.GetType, CType(c, RadioButton).Checked))
                        End If
                    ElseIf TypeOf (c) Is ComboBox Then
                        result = Not (aux.Value = CType(c, ComboBox).SelectedIndex)
                        If result Then
                            m_dirtyControls.Add(New ControlInfo(c.Name, c.GetType, CType(c, ComboBox).SelectedIndex))
                        End If
                    ElseIf TypeOf (c) Is PictureBox Then
                        result = Not (aux.Value = CType(c, PictureBox).BackColor.ToString)
                        If result Then
                            m_dirtyControls.Add(New ControlInfo(c.Name, c.GetType,
                                                                CType(c, PictureBox).BackColor.ToString))
                        End If
                    End If

                    ' Or keeps the flag True once any control has differed. For example, a text
                    ' box changed from "a" to "b" sets it, and later unchanged controls cannot
                    ' reset it.
                    m_isDirty = m_isDirty Or result
                End If

                If c.Controls.Count > 0 Then
                    ' The recursive call updates the same field with Or and returns it, so this
                    ' assignment keeps the earlier findings.
                    m_isDirty = isCollectionDirty(c)
                End If

            Next
            Return m_isDirty
        End Function
    End Class
End Namespace
