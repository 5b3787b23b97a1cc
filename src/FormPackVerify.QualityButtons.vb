' Checks a packing step on a handheld scanner. The operator picks a grade with one of five quality
' buttons, scans the box label, then scans each tube label. A tube is accepted only when its text
' equals the box label and its grade equals the reference grade. The scan handler and the test
' button share one decision tree and three pieces of state: the box label text box,
' QualityPrevious as the reference grade, and TubeLabelScans as the running count. Each scan or
' test press ends by clearing every quality checkbox and QualityCurrent, so a grade must be picked
' again before every scan.
Imports System
Imports System.Data.SqlServerCe
Imports System.Collections

Public Class FormPackVerify
    ''' <summary>
    ''' QualityCurrent holds the grade clicked since the last scan. QualityPrevious holds the grade
    ''' accepted with the box or an earlier tube, and later tubes are checked against it.
    ''' </summary>
    Dim CaseID As String = ""
    Dim TubeLabelScans As Integer = 0
    Dim QualityCurrent As String = ""
    Dim QualityPrevious As String = "X"

    ''' <summary>
    ''' Any error while enabling the scanner is swallowed, so the form still opens even if the
    ''' scanner cannot be turned on.
    ''' </summary>
    Private Sub FormPackVerify_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Turn the scanner on when the form opens
        Try
            If Not (Barcode21.EnableScanner) Then
                Barcode21.EnableScanner = True
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' The scanner is disabled before it is disposed, and the field is then set to Nothing; any
    ''' exception during this teardown is ignored.
    ''' </summary>
    Private Sub FormPackVerify_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed

        'Turn the scanner off and release it on closing form
        Try
            If (Barcode21.EnableScanner) Then
                Barcode21.EnableScanner = False
            End If
            Barcode21.Dispose()
            Barcode21 = Nothing
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The reference grade is cleared to an empty string, not back to the initial "X". After a
    ''' reset, a box scanned without a grade therefore leaves the reference empty.
    ''' </summary>
    Private Sub ButtonReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        TextBoxBoxLabel.Text = ""
        lblProblem.Visible = False
        lblMessage.Text = ""
        TubeLabelScans = 0
        TextBoxBoxLabel.Focus()
        QualityCurrent = ""
        QualityPrevious = ""
    End Sub

    Private Sub ButtonReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReturn.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only the first item of the collection is used. The first scan into an empty box label
    ''' becomes the box, and every later scan is treated as a tube until Reset empties the box
    ''' label.
    ''' </summary>
    Private Sub Barcode21_OnScan(ByVal scanDataCollection As Symbol.Barcode2.ScanDataCollection) Handles Barcode21.OnScan
        Dim scanData As Symbol.Barcode2.ScanData = scanDataCollection.GetFirst
        If String.IsNullOrEmpty(TextBoxBoxLabel.Text) Then
            TextBoxBoxLabel.Text = scanData.Text

            ' The box label is kept even when no grade was picked, so the next scan is already
            ' handled as a tube.
            If QualityCurrent <> "" Then
                QualityPrevious = QualityCurrent
                lblMessage.Text = ""
                lblProblem.Visible = False
                Refresh()
            Else
                Beep()
                lblMessage.Text = "Please pick a quality before scanning box."
                TextBoxTubeLabel.Text = ""
                lblProblem.Visible = True
            End If
        Else
            TextBoxTubeLabel.Text = scanData.Text
            If TextBoxTubeLabel.Text = TextBoxBoxLabel.Text Then
                ' The first matching tube replaces the reference with its own grade, overriding
                ' the grade picked for the box. For example, a box scanned with D followed by a
                ' first tube with B sets the reference to B, and the next check counts that tube
                ' as 1; a second tube with D then fails.
                If TubeLabelScans = 0 Then
                    If QualityCurrent <> "" Then
                        ' The tube is counted below with the later ones, so it shows as 1.
                        TubeLabelScans = 0
                        QualityPrevious = QualityCurrent
                        lblMessage.Text = ""
                        TextBoxTubeLabel.Text = ""
                        lblProblem.Visible = False
                        Refresh()
                    Else
                        Beep()
                        lblMessage.Text = "Please pick a quality before scanning box."
                        TextBoxTubeLabel.Text = ""
                        lblProblem.Visible = True
                    End If
                ElseIf QualityPrevious <> QualityCurrent Then
                    Beep()
                    lblMessage.Text = "PROBLEM, Qualities don't match!"
                    TextBoxTubeLabel.Text = ""
                    lblProblem.Visible = True
                End If
                ' This check decides the outcome for every matching tube: it is counted only when
                ' its grade equals the reference and is not empty. If no grade is picked and the
                ' reference is empty (after Reset), the Else branch shows the pick-a-grade message
                ' without a beep. If the reference is not empty, the mismatch message is shown
                ' instead.
                If QualityPrevious <> QualityCurrent Then
                    Beep()
                    lblMessage.Text = "PROBLEM, Qualities don't match!"
                    TextBoxTubeLabel.Text = ""
                    lblProblem.Visible = True
                ElseIf QualityCurrent <> "" Then
                    TubeLabelScans += 1
                    lblMessage.Text = TubeLabelScans & " tube labels scanned quality " & QualityCurrent
                    TextBoxTubeLabel.Text = ""
                    lblProblem.Visible = False
                Else
                    lblMessage.Text = "Please pick a quality before scanning box."
                    TextBoxTubeLabel.Text = ""
                    lblProblem.Visible = True
                End If

            Else
                Beep()
                lblMessage.Text = "PROBLEM, you scanned a tube label different than box number."
                TextBoxTubeLabel.Text = ""
                lblProblem.Visible = True
            End If
        End If
        ' Clearing the checkboxes and QualityCurrent after every scan, accepted or not, means each
        ' tube is compared against a grade picked for that tube alone.
        QualityB.Checked = False
        QualityBM.Checked = False
        QualityD.Checked = False
        QualityM.Checked = False
        QualityR.Checked = False
        QualityCurrent = ""


        Refresh()

    End Sub

    ''' <summary>
    ''' Shows a success line built from the box label, then empties the box label so the next scan
    ''' would be taken as a new box. The count and grades are left unchanged.
    ''' </summary>
    Private Sub Process()

        lblMessage.Text = ""
        lblMessage.Text = TextBoxBoxLabel.Text & " tube label has been scanned successfully "
        TextBoxBoxLabel.Text = ""
        TextBoxBoxLabel.Focus()
    End Sub

    ''' <summary>
    ''' A missing key or a stored Nothing gives "N/A". Only the exact format "#,##0.00" is treated
    ''' as numeric; for example, 1234.5 becomes "1,234.50" under a culture that uses comma grouping.
    ''' Any other non-empty format is applied as a date format and throws if the value cannot be
    ''' converted to a date. With no format, the stored object is returned converted to String.
    ''' </summary>
    Public Function GetValueAsString(ByVal row As Collections.Specialized.ListDictionary, ByVal column As String, Optional ByVal format As String = "") As String

        If row(column) IsNot Nothing Then
            If format <> "" Then
                If format = "#,##0.00" Then
                    Return CDbl(row(column)).ToString(format)
                Else
                    Return Convert.ToDateTime(row(column)).ToString(format)
                End If
            Else
                Return row(column)
            End If
        Else
            Return "N/A"
        End If

    End Function

    ''' <summary>
    ''' Each quality handler only records its code in QualityCurrent and never reads the checkbox
    ''' state. The value stays until the next scan or test press clears it.
    ''' </summary>
    Private Sub QualityD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QualityD.Click
        QualityCurrent = "D"
    End Sub

    Private Sub QualityB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QualityB.Click
        QualityCurrent = "B"
    End Sub

    Private Sub QualityR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QualityR.Click
        QualityCurrent = "R"
    End Sub

    Private Sub QualityM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QualityM.Click
        QualityCurrent = "M"
    End Sub

    Private Sub QualityBM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QualityBM.Click
        ' The match checks compare whole strings, so BM never equals B or M.
        QualityCurrent = "BM"
    End Sub

    ''' <summary>
    ''' Runs the same decision tree as the scan handler but takes the tube label text box as input
    ''' instead of scanner data. When that box is empty, it only records the picked grade as the
    ''' reference and, unlike the scanner path, leaves the box label untouched.
    ''' </summary>
    Private Sub btnTest(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If String.IsNullOrEmpty(TextBoxTubeLabel.Text) Then
            lblProblem.Visible = False
            If QualityCurrent <> "" Then
                QualityPrevious = QualityCurrent
            Else
                Beep()
                lblMessage.Text = "Please pick a quality before scanning box."
                TextBoxTubeLabel.Text = ""
                lblProblem.Visible = True
            End If
        Else
            ' The box label must already hold text from an earlier scan or entry; if it is empty,
            ' any non-empty tube text fails this comparison.
            If TextBoxTubeLabel.Text = TextBoxBoxLabel.Text Then
                If TubeLabelScans = 0 Then
                    If QualityCurrent <> "" Then
                        ' The tube is counted below with the later ones, so it shows as 1.
                        TubeLabelScans = 0
                        QualityPrevious = QualityCurrent
                        lblMessage.Text = ""
                        TextBoxTubeLabel.Text = ""
                        lblProblem.Visible = False
                        Refresh()
                    Else
                        Beep()
                        lblMessage.Text = "Please pick a quality before scanning box."
                        TextBoxTubeLabel.Text = ""
                        lblProblem.Visible = True
                    End If
                ElseIf QualityPrevious <> QualityCurrent Then
                    Beep()
                    lblMessage.Text = "PROBLEM, Qualities don't match!"
                    TextBoxTubeLabel.Text = ""
                    lblProblem.Visible = True
                End If
                If QualityPrevious <> QualityCurrent Then
                    Beep()
                    lblMessage.Text = "PROBLEM, Qualities don't match!"
                    TextBoxTubeLabel.Text = ""
                    lblProblem.Visible = True
                ElseIf QualityCurrent <> "" Then
                    TubeLabelScans += 1
                    lblMessage.Text = TubeLabelScans & " tube labels scanned quality " & QualityCurrent
                    TextBoxTubeLabel.Text = ""
                    lblProblem.Visible = False
                Else
                    lblMessage.Text = "Please pick a quality before scanning box."
                    TextBoxTubeLabel.Text = ""
                    lblProblem.Visible = True
                End If

            Else
                Beep()
                lblMessage.Text = "PROBLEM, you scanned a tube label different than box number."
                TextBoxTubeLabel.Text = ""
                lblProblem.Visible = True
            End If
        End If
        QualityB.Checked = False
        QualityBM.Checked = False
        QualityD.Checked = False
        QualityM.Checked = False
        QualityR.Checked = False
        QualityCurrent = ""


        Refresh()
    End Sub
End Class
