' Switches the current thread's culture, then reloads localized resources onto a form and,
' recursively, onto every child control and ToolStrip item. SetLanguage is the public entry point.
' Three private ApplyResource overloads walk controls, tool strips and drop-down items in turn.
' Each applies resources from the form type's resource set, keyed by the component's Name.
Imports Microsoft.VisualBasic
Imports System
Imports System.Windows.Forms
Imports System.Globalization
Imports System.ComponentModel
Imports System.Threading
Public Class LanguageHelper
    Public Shared Function SetLanguage(ByVal languageName As String, ByVal frm As Form) As Boolean
        Try
            ' Change thread culture
            Thread.CurrentThread.CurrentUICulture = CultureInfo.GetCultureInfo(languageName)
            ' Both cultures are set before any resources are applied, so ApplyResources resolves
            ' against the new UI culture.
            Thread.CurrentThread.CurrentCulture = CultureInfo.GetCultureInfo(languageName)

            ' Apply the resources to the form and to all child controls
            Dim res As ComponentResourceManager = New ComponentResourceManager(frm.GetType())
            res.ApplyResources(frm, "$this")
            ApplyResource(frm, res)

            Return True
        Catch ex As Exception
            ' Any exception, such as an unrecognized culture name, yields False, and the thread
            ' culture may already have been changed by then.
            Return False
        End Try
    End Function

    Private Shared Sub ApplyResource(ByVal control As Control, ByVal res As ComponentResourceManager)
        For Each ctl As Control In control.Controls
            res.ApplyResources(ctl, ctl.Name)

            ApplyResource(ctl, res)

            ' ToolStrip items are not part of Controls, so they need this separate pass.
            If (ctl.GetType Is GetType(ToolStrip)) Or ctl.GetType.IsSubclassOf(GetType(ToolStrip)) Then
                ApplyResource(DirectCast(ctl, ToolStrip), res)
            End If

        Next
    End Sub

    Private Shared Sub ApplyResource(ByVal toolstrip As ToolStrip, ByVal resources As ComponentResourceManager)
        'try to load resources for the toolstrip items
        If toolstrip.Items.Count > 0 Then
            'apply the resources to the toolstrip items
            For Each tsi As ToolStripItem In toolstrip.Items
                ApplyResource(tsi, resources)
            Next
        End If
    End Sub

    Private Shared Sub ApplyResource(ByVal item As ToolStripItem, ByVal resources As ComponentResourceManager)
        resources.ApplyResources(item, item.Name)

        ' ToolStripDropDownItem is abstract, so IsSubclassOf matches every concrete menu or
        ' drop-down item. The recursion then reaches nested submenus at any depth.
        If item.GetType.IsSubclassOf(GetType(ToolStripDropDownItem)) Then
            Dim dropDownItem As ToolStripDropDownItem = CType(item, ToolStripDropDownItem)

            If dropDownItem.DropDownItems.Count > 0 Then
                For Each subItem As ToolStripItem In dropDownItem.DropDownItems
                    ApplyResource(subItem, resources)
                Next
            End If
        End If
    End Sub
End Class
