Imports Symbol.Barcode2
Imports Symbol.Barcode2.Design


''' <summary>
''' Keeps the whole scan sequence in the four text boxes, where an empty box means that step is
''' still pending. The length of each barcode decides its role: more than two characters is a label,
''' and one or two characters is a quality. Scanner input arrives through Barcode21_OnScan, and
''' btnTest runs the same rules on the text in txtTest.
''' </summary>
Public Class FormPackVerify


    Dim CaseID As String = ""
    ''' <summary>
    ''' Counts the tubes recorded for the current box. It goes back to 0 when a box quality is
    ''' accepted or Reset is pressed, and it is shown after each recorded tube.
    ''' </summary>
    Dim TubeLabelScans As Integer = 0

    Dim FirstScanned As Boolean = False
    Dim BothScanned As Boolean = False
    Dim TubeScanned As Boolean = False
    Dim QualityScanned As Boolean = False
    Dim QualityCurrent As String = ""
    Dim QualityPrevious As String = "X"

    Private Sub FormPackVerify_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' The scanner is switched on at load so that scans raise OnScan with no user action.
            ' The two beep settings below replace the designer's 2670 and 200 values at run time.
            ' Any exception is discarded, so the form still opens.
            If Barcode21.EnableScanner = False Then
                Barcode21.EnableScanner = True
            End If
            Barcode21.Config.ScanParameters.BeepFrequency = 870
            Barcode21.Config.ScanParameters.BeepTime = 0
        Catch

        End Try
    End Sub

    Private Sub FormPackVerify_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed

        Try
            ' The scanner is turned off before Dispose and the field is cleared, so no further
            ' OnScan events reach this closed form. Failures are discarded, so closing always goes
            ' ahead.
            If Barcode21.EnableScanner = True Then
                Barcode21.EnableScanner = False
            End If
            Barcode21.Dispose()
            Barcode21 = Nothing

        Catch

        End Try
    End Sub

    Private Sub ButtonReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click

        ' Emptying all four boxes sends the scan flow back to its first step. The next scan of
        ' more than two characters becomes the box label, and a scan of one or two characters
        ' becomes the box quality.
        txtBoxLabel.Text = ""
        TxtBoxQuality.Text = ""
        txtTubeLabel.Text = ""
        txtTubeQuality.Text = ""
        lblProblem.Visible = False
        lblMessage.Text = ""
        TubeLabelScans = 0

        ' Focus goes to the box label field so that a typed entry also starts at the first step.
        txtBoxLabel.Focus()

        QualityCurrent = ""
        QualityPrevious = ""

    End Sub

    Private Sub ButtonReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReturn.Click
        Me.Close()
    End Sub

    Private Sub formercode21()

    End Sub


    Private Sub Barcode21_OnScan(ByVal scanDataCollection As ScanDataCollection) Handles Barcode21.OnScan

        Dim vBarcodeData As ScanData
        ' Only the first item in the collection is read, so any further items from the same scan
        ' event are ignored.
        vBarcodeData = scanDataCollection.GetFirst

        ' The box label is filled first while it is empty. A short scan with no box label falls
        ' through to the quality check, so the box quality may be scanned before the box label.
        If String.IsNullOrEmpty(txtBoxLabel.Text) And Len(vBarcodeData.Text) > 2 Then

            txtBoxLabel.Text = vBarcodeData.Text 'this is a box label because it is over 2 characters
            lblMessage.Text = "Box label has been entered."
            lblProblem.Visible = False
            Exit Sub

        End If


        If String.IsNullOrEmpty(TxtBoxQuality.Text) Then
            If Len(vBarcodeData.Text) < 3 Then
                TxtBoxQuality.Text = vBarcodeData.Text 'this is a box quality because it is 1 or 2 characters
                ' Accepting a box quality also sets the counter back to zero, so a new box starts
                ' counting from zero even without Reset.
                TubeLabelScans = 0
                lblMessage.Text = "Box quality has been entered."
                lblProblem.Visible = False
                Exit Sub

            Else
                ' A label-length scan is refused while the box quality is missing, even when the
                ' box label is already set.
                lblMessage.Text = "Please pick a box quality before scanning a tube label."
                lblProblem.Visible = True
                Exit Sub

            End If

        End If


        If Not String.IsNullOrEmpty(txtBoxLabel.Text) And Not String.IsNullOrEmpty(TxtBoxQuality.Text) Then

            ' This branch handles the case where no tube label is held yet and the scan looks like
            ' a label. A short scan, or any scan once a tube label is held, goes to the Else
            ' branch below.
            If String.IsNullOrEmpty(txtTubeLabel.Text) And Len(vBarcodeData.Text) > 2 Then 'if no tube label has been entered, and the current entry is over 2 characters...

                'lets see if this label matches the box label
                If txtBoxLabel.Text = vBarcodeData.Text Then

                    txtTubeLabel.Text = vBarcodeData.Text
                Else
                    ' The tube label must equal the box label exactly. After a mismatch the tube
                    ' label stays empty, so the next label scan is checked again.
                    lblMessage.Text = "Labels don't match!  You entered " & vBarcodeData.Text
                    txtTubeLabel.Text = ""
                    lblProblem.Visible = True
                    Exit Sub
                End If

                lblMessage.Text = "Tube label has been entered."
                lblProblem.Visible = False

                ' This covers the order quality first, then label. For example, with box "A123"
                ' and quality "B", scanning "B" and then "A123" records ("A123", "B") here.
                If String.IsNullOrEmpty(txtTubeQuality.Text) = False Then '...and if a tube quality has been selected on the current loop...
                    ModuleInventory.ProcessPackVerify(txtTubeLabel.Text, txtTubeQuality.Text) 'make a tube record if both a label and quality have been scanned


                    TubeLabelScans = TubeLabelScans + 1

                    ' Str puts a leading space before a positive number, so the first message
                    ' reads " 1  Tubes scanned correctly". Only the tube fields are cleared; the
                    ' box label and box quality stay for the next tube.
                    lblMessage.Text = Str(TubeLabelScans) & "  Tubes scanned correctly"
                    txtTubeLabel.Text = ""
                    txtTubeQuality.Text = ""
                    lblProblem.Visible = False

                    Exit Sub 'process tube record and leave
                Else
                    ' A label scanned first waits here for its quality, which the Else branch
                    ' below completes.
                    Exit Sub
                End If
            Else 'cover the case where the user scans a tube label first and offer a prompt for tube quality

                'cover the case where the current box is having its quality scanned before the tube label is scanned (by not prompting the user)
                If String.IsNullOrEmpty(txtTubeQuality.Text) Then
                    'is the current barcode scan a tube quality or a tube label?
                    'if the current barcode scan is a tube quality...
                    If Len(vBarcodeData.Text) < 3 Then
                        'lets see if this quality matches the box quality
                        If TxtBoxQuality.Text = vBarcodeData.Text Then
                            ' The tube quality must equal the box quality exactly. On a match the
                            ' flow continues to the pair check below instead of exiting.
                            txtTubeQuality.Text = vBarcodeData.Text
                        Else
                            lblMessage.Text = "Qualities don't match!  You entered " & vBarcodeData.Text
                            txtTubeQuality.Text = ""
                            lblProblem.Visible = True
                            Exit Sub
                        End If

                        BothScanned = False
                        lblMessage.Text = "Tube quality has been entered."
                        lblProblem.Visible = False

                    Else 'if the current barcode scan is a label...

                        ' This is reached when a tube label is already held and another
                        ' label-length scan arrives. The pair check below then replaces this
                        ' message with "Please scan a tube quality.", because the label is present
                        ' and the quality is still empty.
                        lblMessage.Text = "Please scan a tube quality before scanning a tube label."
                        lblProblem.Visible = True

                    End If


                    'If the tube label is present on this loop and the tube quality is present on this loop then make a tube
                    If String.IsNullOrEmpty(txtTubeLabel.Text) = False Then
                        ' Order label then quality: for example, a held label "A123" plus a
                        ' matching quality "B" is recorded here, just as in the quality-first path
                        ' above.
                        If String.IsNullOrEmpty(txtTubeQuality.Text) = False Then

                            ModuleInventory.ProcessPackVerify(txtTubeLabel.Text, txtTubeQuality.Text) 'make a tube record if both a label and quality have been scanned


                            TubeLabelScans = TubeLabelScans + 1

                            lblMessage.Text = Str(TubeLabelScans) & "  Tubes scanned correctly"
                            txtTubeLabel.Text = ""
                            txtTubeQuality.Text = ""
                            lblProblem.Visible = False

                            Exit Sub 'process tube record and leave

                        Else

                            lblMessage.Text = "Please scan a tube quality."
                            lblProblem.Visible = True

                            Exit Sub

                        End If
                    Else
                        ' A quality accepted before any tube label is kept until the label scan
                        ' completes the pair in the first branch.
                        Exit Sub
                    End If


                End If 'If no tube quality has been entered yet

            End If  'If a tube label has not been entered yet and the user scans a tube label

        End If 'If a box label and a quality have been entered

        ' This line is reached only when a scan changed nothing. Two cases lead here: a short scan
        ' while a tube quality is already held, or a short scan when the box quality is set but
        ' the box label is still empty.
        Me.Refresh()

    End Sub


    ''' <summary>
    ''' Shows a success message naming the box label, then clears only the box label. The box
    ''' quality, tube fields and counter are kept, so the next label-length scan becomes the new box
    ''' label.
    ''' </summary>
    Private Sub Process()

        lblMessage.Text = ""
        lblMessage.Text = txtBoxLabel.Text & " tube label has been scanned successfully "

        txtBoxLabel.Text = ""
        txtBoxLabel.Focus()

    End Sub

    ''' <summary>
    ''' Reads row(column) and turns it into text. A missing key yields Nothing from ListDictionary,
    ''' and so does a null value; both return "N/A".
    ''' </summary>
    Public Function GetValueAsString(ByVal row As System.Collections.Specialized.ListDictionary, ByVal column As String, Optional ByVal format As String = "") As String
        Dim val As String

        If row(column) IsNot Nothing Then

            If format <> "" Then

                ' Only this exact format string is treated as numeric. For example, 1234.5 becomes
                ' "1,234.50" under a culture with comma grouping and a point as the decimal mark.
                If format = "#,##0.00" Then
                    val = CType(row(column), Double).ToString(format)

                Else
                    ' Any other non-empty format is applied as a date format, so the stored value
                    ' must convert to a DateTime, or Convert.ToDateTime throws.
                    val = Convert.ToDateTime(row(column)).ToString(format)

                End If

            Else

                val = CType(row(column), String)

            End If
        Else

            val = "N/A"
        End If

        Return val

    End Function

    'This is simply for testing purposes to emulate a scan event
    Private Sub btnTest(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Follows the same decision steps as Barcode21_OnScan, with txtTest as the scan text.
        ' However, neither completion path calls ModuleInventory.ProcessPackVerify, so the counter
        ' rises without any tube record being made.
        If String.IsNullOrEmpty(txtBoxLabel.Text) And Len(txtTest.Text) > 2 Then

            txtBoxLabel.Text = txtTest.Text 'this is a box label because it is over 2 characters
            lblMessage.Text = "Box label has been entered."
            lblProblem.Visible = False
            Exit Sub

        End If


        If String.IsNullOrEmpty(TxtBoxQuality.Text) Then
            If Len(txtTest.Text) < 3 Then
                TxtBoxQuality.Text = txtTest.Text 'this is a box quality because it is 1 or 2 characters
                TubeLabelScans = 0
                lblMessage.Text = "Box quality has been entered."
                lblProblem.Visible = False
                Exit Sub

            Else
                lblMessage.Text = "Please pick a box quality before scanning a tube label."
                lblProblem.Visible = True
                Exit Sub

            End If

        End If


        If Not String.IsNullOrEmpty(txtBoxLabel.Text) And Not String.IsNullOrEmpty(TxtBoxQuality.Text) Then

            If String.IsNullOrEmpty(txtTubeLabel.Text) And Len(txtTest.Text) > 2 Then 'if no tube label has been entered, and the current entry is over 2 characters...

                'lets see if this label matches the box label
                If txtBoxLabel.Text = txtTest.Text Then

                    txtTubeLabel.Text = txtTest.Text
                Else
                    lblMessage.Text = "Labels don't match!  You entered " & txtTest.Text
                    txtTubeLabel.Text = ""
                    lblProblem.Visible = True
                    Exit Sub
                End If

                lblMessage.Text = "Tube label has been entered."
                lblProblem.Visible = False

                If String.IsNullOrEmpty(txtTubeQuality.Text) = False Then '...and if a tube quality has been selected on the current loop...

                    TubeLabelScans = TubeLabelScans + 1

                    lblMessage.Text = Str(TubeLabelScans) & "  Tubes scanned correctly"
                    txtTubeLabel.Text = ""
                    txtTubeQuality.Text = ""
                    lblProblem.Visible = False

                    Exit Sub 'process tube record and leave
                Else
                    Exit Sub
                End If
            Else 'cover the case where the user scans a tube label first and offer a prompt for tube quality

                'cover the case where the current box is having its quality scanned before the tube label is scanned (by not prompting the user)
                If String.IsNullOrEmpty(txtTubeQuality.Text) Then
                    'is the current barcode scan a tube quality or a tube label?
                    'if the current barcode scan is a tube quality...
                    If Len(txtTest.Text) < 3 Then
                        'lets see if this quality matches the box quality
                        If TxtBoxQuality.Text = txtTest.Text Then
                            txtTubeQuality.Text = txtTest.Text
                        Else
                            lblMessage.Text = "Qualities don't match!  You entered " & txtTest.Text
                            txtTubeQuality.Text = ""
                            lblProblem.Visible = True
                            Exit Sub
                        End If

                        BothScanned = False
                        lblMessage.Text = "Tube quality has been entered."
                        lblProblem.Visible = False

                    Else 'if the current barcode scan is a label...

                        lblMessage.Text = "Please scan a tube quality before scanning a tube label."
                        lblProblem.Visible = True

                    End If


                    'If the tube label is present on this loop and the tube quality is present on this loop then make a tube
                    If String.IsNullOrEmpty(txtTubeLabel.Text) = False Then
                        If String.IsNullOrEmpty(txtTubeQuality.Text) = False Then

                            TubeLabelScans = TubeLabelScans + 1

                            lblMessage.Text = Str(TubeLabelScans) & "  Tubes scanned correctly"
                            txtTubeLabel.Text = ""
                            txtTubeQuality.Text = ""
                            lblProblem.Visible = False

                            Exit Sub 'process tube record and leave

                        Else

                            lblMessage.Text = "Please scan a tube quality."
                            lblProblem.Visible = True

                            Exit Sub

                        End If
                    Else
                        Exit Sub
                    End If


                End If 'If no tube quality has been entered yet

            End If  'If a tube label has not been entered yet and the user scans a tube label

        End If 'If a box label and a quality have been entered

        Me.Refresh()

    End Sub


    Private Sub OldCodeCommentedOut()

    End Sub

    Private Sub txtTubeQuality_TextChanged(sender As Object, e As System.EventArgs) Handles txtTubeQuality.TextChanged

    End Sub
End Class
