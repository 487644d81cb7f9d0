Imports IsLicenseDotNet
Imports System.IO

''' <summary>
''' Registration dialog. It checks License.lic at load time, and again after the user submits a key.
''' It sets DialogResult to OK when the licence is accepted or the user chooses to evaluate.
''' </summary>
Public Class Key

    Private Function IsTrue(ByVal nVal1 As Integer, ByVal nVal2 As Integer) As Boolean
        Try
            ' Returns True when the set bits of either value all lie within the other. Example:
            ' IsTrue(6, 4) gives 6 And 4 = 4 = nVal2, so True. A status of 0 also returns True,
            ' because 0 And n = 0 = nVal1.
            If ((nVal1 And nVal2) = nVal1) Or ((nVal1 And nVal2) = nVal2) Then
                IsTrue = True
            Else
                IsTrue = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            MsgBox(ex.StackTrace)
        End Try
    End Function
    Public Sub NewKey()
        Try
            Dim objKeyWriter As StreamWriter
            ' The path is relative, so it resolves against the current working directory.
            ' CreateText overwrites any earlier key.
            objKeyWriter = File.CreateText(("License.lic"))
            objKeyWriter.WriteLine(txtKey.Text)
            objKeyWriter.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            MsgBox(ex.StackTrace)
        End Try
    End Sub

    Private Sub btnValidate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnValidate.Click
        Try
            ' The key must be written first, because ButtonValidateLicense reads it back from the
            ' file.
            NewKey()
            Dim Result As Boolean = ButtonValidateLicense()
            txtKey.Text = ""
        Catch ex As Exception
            MsgBox(ex.Message)
            MsgBox(ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Runs at load time. Unlike ButtonValidateLicense, it opens License.lic with no File.Exists
    ''' check, so a missing file throws and is reported by the Catch below.
    ''' </summary>
    Public Function ValidateLicense() As Boolean

        Try
            Dim nStatus As Integer
            Dim strMsg As String
            Dim objLicenseObj As IsLicenseMgrClass
            Dim lRetval As Boolean = False
            objLicenseObj = New IsLicenseMgrClass

            'Note: The product codes and guids listed below are NOT valid. 
            'Get your own product codes and guids from 
            'http://www.isvendor.net

            objLicenseObj.DefineProduct(2, "Ebay Calc", 2, 0, "YOUR_PRODUCT_PASSWORD", "YOUR-PRODUCT-GUID")

            Dim thisNewKey As String
            Dim SR As StreamReader

            Dim lstPart As New ArrayList
            Dim Counter As Integer = 1

            ' Only the first line is used as the key. Counter starts at 1, so it stays below 2
            ' only when the file has no lines.
            SR = New StreamReader(("License.lic"))
            Do While SR.Peek > -1
                lstPart.Add(SR.ReadLine)
                Counter += 1
            Loop

            SR.Close()

            If Counter < 2 Then
                thisNewKey = "Does Not Exist"
            Else
                thisNewKey = lstPart(0).ToString
            End If

            '- Will get license in Appdata\IsVendor if a license exists
            ' else will return 0 (nNotExists)

            '- When passing in "" for param#1, it reads $ProductCode.lic file
            ' in the %appdata%\Isvendor folder where ProductCode is passed in the
            ' DefineProduct() call. Passing a value in param#1 will override
            ' the reading of the default license file

            strMsg = objLicenseObj.ValidateLicense(thisNewKey)

            '- Success on the License Manager call doesn't mean a valid license.
            ' It only means the License Manager (LicensMgr.dll) was able to get
            ' license info containing the result of license validation (pass, fail).
            ' Always get the status returned in the license to determine the
            ' result of validation.

            '- get status of validation from the license returned
            nStatus = objLicenseObj.GetStatus()

            '- Check results of the license reading
            If IsTrue(nStatus, 8) Or IsTrue(nStatus, 16) Or IsTrue(nStatus, 32) Or IsTrue(nStatus, 256) Or IsTrue(nStatus, 128) Then
                ' Because IsTrue(0, n) is True, a status of 0 also ends up here.
                MessageBox.Show(strMsg)
                lRetval = False
            ElseIf IsTrue(nStatus, 4) Then
                ' Evaluation license. Check days left. 
                If IsTrue(nStatus, 64) Then
                    ' Eval ended. 
                    Label2.Text = ("Your evaluation period has ended." & Environment.NewLine & ("Please purchase the product to continue using it."))
                    ' Label2 is AutoSize, so its text must be set before this line for its width
                    ' to be current. Example: Width 531 and label 380 give (531 - 380) / 2 = 75.5.
                    ' CInt rounds half to even, so the result is 76.
                    Dim thisX As Integer = CInt((Me.Width - Label2.Width) / 2)
                    Dim thisY As Integer = CInt((Me.Height - Label2.Height) / 2)

                    Label2.Location = New Point(thisX, thisY)
                    lRetval = False
                Else
                    ' Eval still valid. 
                    Label2.Text = strMsg

                    Dim thisX As Integer = CInt((Me.Width - Label2.Width) / 2)

                    Dim thisY As Integer = CInt((Me.Height - Label2.Height) / 2)

                    Label2.Location = New Point(thisX, thisY)
                    lRetval = True
                    btnEvaluate.Visible = True
                End If
            ElseIf IsTrue(nStatus, 2) Then
                '--Valid license
                lRetval = True
                ' Note that a dialog used as a "Splash" form 
                ' must have its DialogResult set; otherwise 
                ' the Show() does not exit! 
                Me.DialogResult = DialogResult.OK

            Else
                '--No license file or invalid license file. Should not see this case.
                MessageBox.Show("The license file was not found, this program will now terminate", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Disposing closes the dialog. Any code after this must not touch the form's
                ' controls.
                Me.Dispose()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            MsgBox(ex.StackTrace)
        End Try

    End Function


    ''' <summary>
    ''' Same checks as ValidateLicense, run after a key is submitted. It checks that the file exists
    ''' before opening it, and it thanks the user when status bit 2 matches.
    ''' </summary>
    Private Function ButtonValidateLicense() As Boolean

        Try

            Dim nStatus As Integer
            Dim strMsg As String
            Dim objLicenseObj As IsLicenseMgrClass
            Dim lRetval As Boolean = False
            objLicenseObj = New IsLicenseMgrClass

            objLicenseObj.DefineProduct(2, "Ebay Calc", 2, 0, "YOUR_PRODUCT_PASSWORD", "YOUR-PRODUCT-GUID")

            Dim thisNewKey As String
            Dim SR As StreamReader

            Dim lstPart As New ArrayList
            Dim Counter As Integer = 1

            'Check to see if license file exists
            If File.Exists(("License.lic")) = True Then

                SR = New StreamReader(("License.lic"))
                Do While SR.Peek > -1
                    lstPart.Add(SR.ReadLine)
                    Counter += 1
                Loop

                SR.Close()

                If Counter < 2 Then
                    thisNewKey = "Does Not Exist"
                Else
                    thisNewKey = lstPart(0).ToString
                End If

                strMsg = objLicenseObj.ValidateLicense(thisNewKey)

                nStatus = objLicenseObj.GetStatus()

                If IsTrue(nStatus, 8) Or IsTrue(nStatus, 16) Or IsTrue(nStatus, 32) Or IsTrue(nStatus, 256) Or IsTrue(nStatus, 128) Then
                    MessageBox.Show(strMsg)
                    lRetval = False
                ElseIf IsTrue(nStatus, 4) Then
                    ' Evaluation license. Check days left. 
                    If IsTrue(nStatus, 64) Then
                        ' Eval ended. 
                        Label2.Text = (strMsg)
                        Dim thisX As Integer = CInt((Me.Width - Label2.Width) / 2)
                        Dim thisY As Integer = CInt((Me.Height - Label2.Height) / 2)

                        Label2.Location = New Point(thisX, thisY)
                        lRetval = False
                    Else
                        ' Eval still valid. 
                        Label2.Text = strMsg

                        Dim thisX As Integer = CInt((Me.Width - Label2.Width) / 2)
                        Dim thisY As Integer = CInt((Me.Height - Label2.Height) / 2)

                        Label2.Location = New Point(thisX, thisY)
                        lRetval = True
                        btnEvaluate.Visible = True
                    End If
                ElseIf IsTrue(nStatus, 2) Then
                    MessageBox.Show("Thank you for registering")

                    lRetval = True
                    Me.DialogResult = DialogResult.OK

                End If

            Else
                MessageBox.Show("The license file was not found", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Dispose()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            MsgBox(ex.StackTrace)
        End Try

    End Function

    Public Sub RepaintForm()

        Dim pnt1 As New Drawing.Point(0, 0)
        Dim pnt2 As New Drawing.Point(Me.Width, Me.Height)
        Dim VistaFill As New Drawing2D.LinearGradientBrush(pnt1, pnt2, Color.DarkSlateBlue, Color.DarkBlue)
        ' Drawing through CreateGraphics is not kept, so the next Paint of the form erases it.
        Using gr As Graphics = CreateGraphics()
            gr.FillRectangle(VistaFill, New Rectangle(0, 0, Width, Height))
        End Using
        VistaFill.Dispose()

    End Sub

    Private Sub Key_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ValidateLicense()
            ' This runs after ValidateLicense, so the title bitmap replaces the form's background
            ' after any status text has been placed.
            drawtext()
        Catch ex As Exception
            MsgBox(ex.Message)
            MsgBox(ex.StackTrace)
        End Try

    End Sub

    Private Sub Key_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Try
            Application.Exit()
        Catch ex As Exception
            MsgBox(ex.Message)
            MsgBox(ex.StackTrace)
        End Try
    End Sub

    Private Sub btnRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegister.Click
        Try
            Label2.Visible = False
            btnEvaluate.Visible = False
            btnRegister.Visible = False
            Label1.Visible = True
            ' AcceptButton is btnValidate, so pressing Enter in txtKey submits the key.
            txtKey.Visible = True
            btnValidate.Visible = True
            LinkLabel1.Visible = True
            txtKey.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
            MsgBox(ex.StackTrace)
        End Try
    End Sub

    Private Sub btnEvaluate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEvaluate.Click
        Try
            ' Setting DialogResult on a modal form closes it and returns OK to the caller.
            Me.DialogResult = DialogResult.OK
        Catch ex As Exception
            MsgBox(ex.Message)
            MsgBox(ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Draws the title into a bitmap that becomes the BackgroundImage. Unlike CreateGraphics, this
    ''' bitmap survives later repaints.
    ''' </summary>
    Private Sub drawtext()
        ' Get the Graphics object that we can use.
        Dim gr As Graphics = Me.GetGraphicsObject

        ' Turn on anti-aliasing.
        gr.TextRenderingHint = _
            Drawing.Text.TextRenderingHint.AntiAlias

        ' Clear the background.
        gr.FillRectangle( _
            Brushes.CornflowerBlue, _
            Me.ClientRectangle)

        ' Select a brush.
        Dim br As New SolidBrush(Drawing.Color.FromArgb(100, 0, 0, 0))
        ' The shadow pass is drawn at (10, 30) and the main text at (7, 27), which is 3 pixels up
        ' and left. Both use the same font.
        Dim ThisFont As New Font("Agency FB", 20, FontStyle.Bold)

        ' Draw some shadow text.
        gr.DrawString("CyteVel.net - Ebay & PayPal Calculator v2.0", ThisFont, br, 10, 30)

        ' Draw the string.
        br.Color = Drawing.Color.FromArgb(210, 0, 0, 0)
        ' Alpha 210 of 255 makes the text about 82% opaque, over a shadow of alpha 100.
        gr.DrawString("CyteVel.net - Ebay & PayPal Calculator v2.0", ThisFont, br, 7, 27)

        ' The bitmap keeps what was drawn, so the drawing objects can go.
        br.Dispose()
        ThisFont.Dispose()
        gr.Dispose()

        ' Force a repaint.
        Me.Invalidate()

    End Sub

    ''' <summary>
    ''' The bitmap is sized from Width and Height, which include the border. It is assigned to
    ''' BackgroundImage before drawing, so Invalidate shows whatever is drawn into it.
    ''' </summary>
    Public Function GetGraphicsObject() As Graphics
        ' Create a Bitmap and a Graphics object for it.
        Dim bm As New Bitmap(Me.Width, Me.Height)
        Me.BackgroundImage = bm
        Dim gr As Graphics = Graphics.FromImage(bm)

        ' Return the result.
        Return gr
    End Function

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            ' Process.Start with a URL opens it in the system's default handler. Failures are
            ' reported by the Catch.
            System.Diagnostics.Process.Start("http://www.product-site.example")
        Catch ex As Exception
            MsgBox(ex.Message)
            MsgBox(ex.StackTrace)
        End Try

    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Try
            System.Diagnostics.Process.Start("mailto: support@product-site.example")
        Catch ex As Exception
            MsgBox(ex.Message)
            MsgBox(ex.StackTrace)
        End Try

    End Sub
End Class
