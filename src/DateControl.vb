Imports System.ComponentModel
Imports System.Globalization

''' <summary>
''' A date that may be left empty. Text carries the date as a short date in BriteRenApp.DateCulture,
''' or String.Empty when no date is set; the editors load and save it through Text like any other
''' tagged control. The inner picker has no Tag, so the editors skip it.
''' </summary>
Public Class DateControl
    Inherits UserControl

    Private WithEvents picker As New DateTimePicker()

    Public Sub New()
        picker.Format = DateTimePickerFormat.Short
        picker.ShowCheckBox = True
        picker.Checked = False
        picker.Dock = DockStyle.Fill
        Controls.Add(picker)
    End Sub

    Friend Sub SetDate(ByVal value As Date)
        picker.Value = value
        picker.Checked = True
    End Sub

    <Browsable(True), EditorBrowsable(EditorBrowsableState.Always), DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)>
    Public Overrides Property Text As String
        Get
            If Not picker.Checked Then Return String.Empty
            Return picker.Value.ToString("d", BriteRenApp.DateCulture)
        End Get
        Set(ByVal value As String)
            Dim parsed As Date
            If String.IsNullOrEmpty(value) Then
                picker.Checked = False
            ElseIf Date.TryParse(value, BriteRenApp.DateCulture, DateTimeStyles.None, parsed) OrElse Date.TryParse(value, BriteRenApp.BackupCulture, DateTimeStyles.None, parsed) Then
                SetDate(parsed)
            End If
        End Set
    End Property
End Class
