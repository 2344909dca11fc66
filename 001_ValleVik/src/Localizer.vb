' Re-applies designer resources for a culture to forms that are already open. It first sets the
' thread's cultures, then builds a ComponentResourceManager for the form's type. It walks the
' control tree and finally reaches menu items through reflection. An MDI container is localized
' only after its child forms.
Imports System.Windows.Forms
Imports System.ComponentModel
Imports System.Reflection
Imports System.Threading

Public NotInheritable Class Localizer

    Private Sub New()
    End Sub

    Public Shared Sub LocalizeAllOpenForms(culture As String)
        Dim forms As FormCollection = Application.OpenForms
        Dim mdiForm As Form = Nothing

        For Each frm As Form In forms
            Dim formSize = frm.Size
            If frm.IsMdiContainer Then
                mdiForm = frm
            Else
                LocalizeForm(frm, culture)
                ' For some reason applying resources to this form changes its size
                frm.Size = formSize
            End If
        Next

        ' The MDI container is handled outside the loop, so it is localized after every other open
        ' form.
        If mdiForm IsNot Nothing Then
            LocalizeForm(mdiForm, culture)
        End If
    End Sub

    Public Shared Sub LocalizeForm(form As Form, culture As String)
        ' Both cultures are set on the calling thread, so ApplyResources below and any later
        ' formatting on that thread use this culture.
        Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo(culture)
        Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(culture)


        Dim resourceManager = New ComponentResourceManager(form.[GetType]())

        localizeControls(resourceManager, form.Controls)
        applyMenuResources(resourceManager, form)
    End Sub

    Private Shared Sub localizeControls(resourceManager As ComponentResourceManager, controls As Control.ControlCollection)
        For Each ctl As Control In controls
            ' Resources are looked up by each control's Name. The recursive call reaches controls
            ' nested inside containers.
            resourceManager.ApplyResources(ctl, ctl.Name)

            If ctl.Controls.Count > 0 Then
                localizeControls(resourceManager, ctl.Controls)
            End If
        Next
    End Sub

    Private Shared Sub applyMenuResources(resourceManager As ComponentResourceManager, form As Form)
        'Hack for controls like the Menu bar that don't appear inside Controls - adding resources not at Control.Resources 
        If form.MainMenuStrip IsNot Nothing Then
            ' Menu items are not in Controls, so the form's non-public instance fields of type
            ' ToolStripMenuItem are scanned instead. Each one gets resources keyed by its field
            ' name, and this runs only when MainMenuStrip is set.
            For Each field As FieldInfo In form.[GetType]().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic)
                If field.FieldType Is GetType(ToolStripMenuItem) Then
                    Dim menuItem = DirectCast(field.GetValue(form), ToolStripMenuItem)
                    resourceManager.ApplyResources(menuItem, field.Name)
                End If
            Next
        End If
    End Sub

End Class
