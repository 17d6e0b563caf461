' Encodes a panel's CheckBox controls as a string of "1"/"0" characters in control-collection
' order, and sets the boxes back from such a string. The setters count checkboxes separately in j,
' so other controls in the panel do not shift the mapping.
Imports System.Windows
Public Class Cls_CheckBox2String
    Public Function GetCheckBoxString(ByRef Container As Forms.Panel) As String

        Dim chkbx As Forms.CheckBox
        Dim str As String = ""
        Dim i As Integer

        For i = 0 To Container.Controls.Count - 1

            ' Exact type match, so controls derived from CheckBox are skipped.
            If Container.Controls(i).GetType = GetType(CheckBox) Then

                chkbx = Container.Controls(i)
                ' Three boxes that are checked, unchecked and checked give "101".
                str = str.Trim + IIf(chkbx.Checked = True, "1", "0")

            End If
        Next
        Return str
    End Function
    Public Sub SetCheckedWithStr(ByRef Container As Forms.Panel, ByVal StrChecked As String)

        ' Strings under 20 characters leave every box unchanged.
        If StrChecked.Length < 20 Then
            Exit Sub

        End If
        Dim chkbx As Forms.CheckBox
        Dim i As Integer, j As Integer = 0

        For i = 0 To Container.Controls.Count - 1

            If Container.Controls(i).GetType = GetType(CheckBox) Then

                chkbx = Container.Controls(i)
                If j < Len(StrChecked) Then
                    ' A space unchecks the box, and "1" or "0" is converted late-bound to True or
                    ' False.
                    chkbx.Checked = IIf(Mid(StrChecked, j + 1, 1) = " ", 0, Mid(StrChecked, j + 1, 1))
                End If
                j += 1

            End If
        Next
    End Sub
    ''' <summary>
    ''' Same mapping without the minimum length, so a short string sets only the first boxes and
    ''' leaves the rest as they were.
    ''' </summary>
    Public Sub SetCheckedWithStrForChart(ByRef Container As Forms.Panel, ByVal StrChecked As String)

        Dim chkbx As Forms.CheckBox
        Dim i As Integer, j As Integer = 0

        For i = 0 To Container.Controls.Count - 1

            If Container.Controls(i).GetType = GetType(CheckBox) Then

                chkbx = Container.Controls(i)
                If j < Len(StrChecked) Then
                    chkbx.Checked = IIf(Mid(StrChecked, j + 1, 1) = " ", 0, Mid(StrChecked, j + 1, 1))
                End If
                j += 1

            End If
        Next
    End Sub

End Class
