''' <summary>
''' Previews a report built from ReportDataTable and ItemType as HTML and saves that HTML to a file.
''' The HTML comes from ClsXSLtStyleSheet.RebuildStyleSheetAndDataAlt, either with an empty
''' stylesheet path or with a user-chosen XSL file. Every render goes through ShowPreview, which
''' caches the HTML so the save writes exactly what was last rendered. Load restores the title and
''' stylesheet path from settings and runs the checkbox handler once; Shown then sets
''' blPreviewRefreshOK, so title edits re-render only once the form is visible. The link exports the
''' embedded stylesheet and the report XML, and settings are written back only after a confirmed
''' save.
''' </summary>
Public Class FReport
    Public Property ReportDataTable() As DataTable
    Public Property ItemType() As String

    ''' <summary>
    ''' Stays False through Load, so restoring txtReportName.Text there raises TextChanged without
    ''' rendering; only Shown sets it True.
    ''' </summary>
    Private blPreviewRefreshOK As Boolean = False

    ''' <summary>
    ''' The HTML last built for the preview; Save writes this. A WebBrowser without an engine
    ''' (Mono) ignores DocumentText and gives back an empty string.
    ''' </summary>
    Private reportHtml As String = String.Empty

    ''' <summary>
    ''' This is the only place the preview changes, so the cache and the browser always receive the
    ''' same HTML.
    ''' </summary>
    Private Sub ShowPreview(ByVal html As String)
        reportHtml = html
        Me.WebBrowser1.DocumentText = html
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        SaveFileDialog1.InitialDirectory = FileIO.SpecialDirectories.Desktop
        ' The saved report location is reused only when its folder still exists; otherwise the
        ' Desktop folder set above stays.
        If SettingsAccessor.GetSettings().ReportLocation <> String.Empty AndAlso My.Computer.FileSystem.DirectoryExists(System.IO.Path.GetDirectoryName(SettingsAccessor.GetSettings().ReportLocation)) Then
            SaveFileDialog1.InitialDirectory = System.IO.Path.GetDirectoryName(SettingsAccessor.GetSettings().ReportLocation)
            SaveFileDialog1.FileName = System.IO.Path.GetFileName(SettingsAccessor.GetSettings().ReportLocation)
        End If
        SaveFileDialog1.Title = ResourceStrings.aap(618683090)
        SaveFileDialog1.Filter = ResourceStrings.aap(618683063)
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Writes the cached HTML rather than reading the browser back; False overwrites any
            ' existing file instead of appending.
            My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, reportHtml, False)
            SettingsAccessor.GetSettings().ReportLocation = SaveFileDialog1.FileName
            SettingsAccessor.GetSettings().ReportTitle = txtReportName.Text
            ' The stylesheet path is stored only while the box is checked; storing an empty path
            ' keeps Load from re-checking it next time.
            If CheckBox1.Checked Then
                SettingsAccessor.GetSettings().ReportCustomStyleSheetLocation = txtCustomXSLTFilename.Text
            Else
                SettingsAccessor.GetSettings().ReportCustomStyleSheetLocation = String.Empty
            End If
            PSTaskDialog.cTaskDialog.ShowCommandBox(Me, ResourceStrings.aap(618683019), ResourceStrings.aap(618683006), String.Empty, ResourceStrings.aap(618668012), False)
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs two save dialogs in sequence: first the embedded stylesheet resource, then the report
    ''' XML for the current table, item type and title. If writing the first file fails, the method
    ''' exits before the second dialog opens.
    ''' </summary>
    Private Sub llGetStyleSheetandXML_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llGetStyleSheetandXML.LinkClicked
        SaveFileDialog1.InitialDirectory = FileIO.SpecialDirectories.Desktop
        SaveFileDialog1.FileName = ResourceStrings.aap(618682953)
        SaveFileDialog1.Title = ResourceStrings.aap(618682929)
        SaveFileDialog1.Filter = "XSL File (*.xsl)|*.xsl|All files (*.*)|*.*"
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, EmbeddedResources.ReadResourceText(ResourceStrings.aap(618662656)), False)
            Catch ex As Exception
                PSTaskDialog.cTaskDialog.ShowCommandBox(Me, "Error", ResourceStrings.aap(618683357), ex.Message, ResourceStrings.aap(618668012), False)
                Exit Sub
            End Try

            ' The same dialog is reused, so its file name, title and filter are reset for the XML
            ' file. The folder chosen for the stylesheet stays as the starting point.
            SaveFileDialog1.FileName = ResourceStrings.aap(618683305)
            SaveFileDialog1.Title = ResourceStrings.aap(618683280)
            SaveFileDialog1.Filter = ResourceStrings.aap(618683234)
            If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                Try
                    My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, ClsXSLtStyleSheet.BuildReportXml(Me.ReportDataTable, Me.ItemType, txtReportName.Text), False)
                Catch ex As Exception
                    PSTaskDialog.cTaskDialog.ShowCommandBox(Me, "Error", ResourceStrings.aap(618683357), ex.Message, ResourceStrings.aap(618668012), False)
                End Try
            End If
        End If
    End Sub

    Private Sub FReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtReportName.Text = SettingsAccessor.GetSettings().ReportTitle

        ' The saved stylesheet is preselected only if the file still exists; if it is missing, the
        ' box stays unchecked and the path stays blank.
        If Not String.IsNullOrEmpty(SettingsAccessor.GetSettings().ReportCustomStyleSheetLocation) Then
            If My.Computer.FileSystem.FileExists(SettingsAccessor.GetSettings().ReportCustomStyleSheetLocation) Then
                txtCustomXSLTFilename.Text = SettingsAccessor.GetSettings().ReportCustomStyleSheetLocation
                CheckBox1.Checked = True
            End If
        End If

        ' Called directly because CheckedChanged is not raised when Checked stays False, yet the
        ' enabled state and first preview must still be set.
        CheckBox1_CheckedChanged(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' The start location is chosen in order: Desktop, then the saved stylesheet's folder and name,
    ''' then any path already in the text box. Cancelling changes nothing and does not re-render.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        OpenFileDialog1.InitialDirectory = FileIO.SpecialDirectories.Desktop
        OpenFileDialog1.FileName = String.Empty
        If Not String.IsNullOrEmpty(SettingsAccessor.GetSettings().ReportCustomStyleSheetLocation) Then
            OpenFileDialog1.InitialDirectory = System.IO.Path.GetDirectoryName(SettingsAccessor.GetSettings().ReportCustomStyleSheetLocation)
            OpenFileDialog1.FileName = System.IO.Path.GetFileName(SettingsAccessor.GetSettings().ReportCustomStyleSheetLocation)
        End If
        OpenFileDialog1.Filter = "XSL File (*.xsl)|*.xsl|All files (*.*)|*.*"
        If txtCustomXSLTFilename.Text <> String.Empty Then
            OpenFileDialog1.FileName = txtCustomXSLTFilename.Text
        End If
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtCustomXSLTFilename.Text = OpenFileDialog1.FileName
            RefreshPreview()
        End If
    End Sub

    ''' <summary>
    ''' If rendering with the custom stylesheet throws, the error is shown and the path is cleared.
    ''' Unchecking the box then raises CheckedChanged, which renders the preview again without the
    ''' custom file.
    ''' </summary>
    Private Sub RefreshPreview()
        Try
            ShowPreview(ClsXSLtStyleSheet.RebuildStyleSheetAndDataAlt(Me.ReportDataTable, Me.ItemType, txtReportName.Text, txtCustomXSLTFilename.Text))
        Catch ex As Exception
            PSTaskDialog.cTaskDialog.ShowCommandBox(Me, "Error", "There was an error creating the report.", ex.Message, ResourceStrings.aap(618668012), False)
            txtCustomXSLTFilename.Text = String.Empty
            CheckBox1.Checked = False
        End Try
    End Sub

    ''' <summary>
    ''' When the box is checked with no path, the browse dialog opens. If the path is still empty
    ''' afterwards, the box is unchecked, which re-enters this handler through its unchecked branch.
    ''' Exit Sub then stops the outer call.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        'if custom then enable all else disable all.
        If CheckBox1.Checked = True Then
            Label2.Enabled = True
            Button2.Enabled = True
            txtCustomXSLTFilename.Enabled = True

            If txtCustomXSLTFilename.Text <> String.Empty Then
                RefreshPreview()
            Else
                Button2_Click(Nothing, Nothing)
                If txtCustomXSLTFilename.Text = String.Empty Then
                    CheckBox1.Checked = False
                    Exit Sub
                End If
            End If
        Else
            Label2.Enabled = False
            Button2.Enabled = False
            txtCustomXSLTFilename.Enabled = False
            ' Disabling the controls keeps the stored path, so checking the box again re-renders
            ' with that same file.
            ShowPreview(ClsXSLtStyleSheet.RebuildStyleSheetAndDataAlt(Me.ReportDataTable, Me.ItemType, txtReportName.Text, String.Empty))
        End If

    End Sub

    ''' <summary>
    ''' Re-renders on every keystroke, always with an empty stylesheet path.
    ''' </summary>
    Private Sub txtReportName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtReportName.TextChanged
        If blPreviewRefreshOK Then
            ShowPreview(ClsXSLtStyleSheet.RebuildStyleSheetAndDataAlt(Me.ReportDataTable, Me.ItemType, txtReportName.Text, String.Empty))
        End If
    End Sub

    ''' <summary>
    ''' When the box is checked, the custom preview was already rendered from Load, so only the
    ''' unchecked case renders here.
    ''' </summary>
    Private Sub FReport_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        blPreviewRefreshOK = True
        If Not CheckBox1.Checked Then
            ShowPreview(ClsXSLtStyleSheet.RebuildStyleSheetAndDataAlt(Me.ReportDataTable, Me.ItemType, txtReportName.Text, String.Empty))
        End If
    End Sub

    ''' <summary>
    ''' F1 on the form opens the help topic for report setup.
    ''' </summary>
    Private Sub FReport_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        BriteRenApp.ShowHelp(Me, "12_understanding_report_setup")
    End Sub
End Class
