Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        ' Stays 0 when a check below fails, and the label is still rewritten with it.
        Dim Total As Decimal

        ' Are they calculating a square enclosure?
        If rbSquare.Checked = True Then
            ' Only the first bad box is reported and focused, and nothing is calculated.
            If txtHeight.Text = "" Or Not IsNumeric(txtHeight.Text) Then
                MessageBox.Show("Height must be numeric and cannot be null!", "Invalid Value", MessageBoxButtons.OK, MessageBoxIcon.Information)
                txtHeight.Focus()
            ElseIf txtWidth.Text = "" Or Not IsNumeric(txtWidth.Text) Then
                MessageBox.Show("Width must be numeric and cannot be null!", "Invalid Value", MessageBoxButtons.OK, MessageBoxIcon.Information)
                txtWidth.Focus()
            ElseIf txtDepth.Text = "" Or Not IsNumeric(txtDepth.Text) Then
                MessageBox.Show("Depth must be numeric and cannot be null!", "Invalid Value", MessageBoxButtons.OK, MessageBoxIcon.Information)
                txtDepth.Focus()
            Else
                Total = CalcSquareVolume()
            End If
        Else ' No, calculating a angeled enclosure
            If txtHeight.Text = "" Or Not IsNumeric(txtHeight.Text) Then
                MessageBox.Show("Height must be numeric and cannot be null!", "Invalid Value", MessageBoxButtons.OK, MessageBoxIcon.Information)
                txtHeight.Focus()
            ElseIf txtWidth.Text = "" Or Not IsNumeric(txtWidth.Text) Then
                MessageBox.Show("Width must be numeric and cannot be null!", "Invalid Value", MessageBoxButtons.OK, MessageBoxIcon.Information)
                txtWidth.Focus()
            ElseIf txtD1.Text = "" Or Not IsNumeric(txtD1.Text) Then
                MessageBox.Show("Depth1 must be numeric and cannot be null!", "Invalid Value", MessageBoxButtons.OK, MessageBoxIcon.Information)
                txtD1.Focus()
            ElseIf txtD2.Text = "" Or Not IsNumeric(txtD2.Text) Then
                MessageBox.Show("Depth2 must be numeric and cannot be null!", "Invalid Value", MessageBoxButtons.OK, MessageBoxIcon.Information)
                txtD2.Focus()
            Else
                Total = CalcAngeledVolume()
            End If
        End If

        ' Halves the result for either style, to match the "per chamber" label. The divider's own
        ' wood is not taken off, as the help text warns.
        If rbDual.Checked = True Then
            Total = Total / 2
        End If

        lblVolume.Text = Format(Total, "#.##")
    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        rbSingle.Checked = True ' Set defaults for checkboxes
        rbHalf.Checked = True
        rbSquare.Checked = True
        txtHeight.Clear() ' Reset all textboxes
        txtWidth.Clear() ' Reset all textboxes
        txtDepth.Clear() ' Reset all textboxes
        txtD1.Clear() ' Reset all textboxes
        txtD2.Clear() ' Reset all textboxes
        lblVolume.Text = ""
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close() ' Exit the application gracefully
    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs the reset so a thickness and a style are checked before the first calculation.
        btnReset_Click(sender, e) ' Reset the form on startup
    End Sub

    ''' <summary>
    ''' Outer inches in, cubic feet out, using 1728 cubic inches per cubic foot. Example: a 12 x 20
    ''' x 14 box in 3/4" wood is 10.5 x 18.5 x 12.5 = 2428.125 cu.in., about 1.41 cu.ft.
    ''' </summary>
    Private Function CalcSquareVolume() As Decimal
        ' In: Height, Width, Depth, and Thickness means of wood
        ' Out: The volume for the specified dimensions
        Dim Height, Width, Depth As Double
        ' Stays 0 if no thickness is checked. btnReset_Click checks rbHalf, so one is checked
        ' after load.
        Dim Thickness As Double = 0
        Dim Volume As Double = 0

        ' Get the selected thickness of the wood
        If rbHalf.Checked = True Then
            ' Each value is twice the board thickness, for the two opposite walls, so 1/2" boards
            ' take 1" off every outer dimension.
            Thickness = 1
        ElseIf rbFiveeighth.Checked = True Then
            Thickness = 1.25
        ElseIf rbThreequarters.Checked = True Then
            Thickness = 1.5
        End If

        ' Get the dimensions given by the user
        Height = CDbl(txtHeight.Text) - Thickness
        Width = CDbl(txtWidth.Text) - Thickness
        Depth = CDbl(txtDepth.Text) - Thickness

        ' Calculate the volume in cu.ft.
        Volume = Height * Width * Depth / 1728

        Return CDec(Volume)
    End Function

    ''' <summary>
    ''' Same rules as CalcSquareVolume, but the depth comes from D1 and D2 instead of txtDepth.
    ''' </summary>
    Private Function CalcAngeledVolume() As Decimal
        ' In: Height, Width, D1, D2, and Thickness means of wood
        ' Out: The volume for the specified dimensions
        Dim Height, Width, Depth As Double
        Dim Thickness As Double = 0
        Dim Volume As Double = 0

        ' Get the selected thickness of the wood
        If rbHalf.Checked = True Then
            Thickness = 1
        ElseIf rbFiveeighth.Checked = True Then
            Thickness = 1.25
        ElseIf rbThreequarters.Checked = True Then
            Thickness = 1.5
        End If

        ' Get the dimensions given by the user
        Height = CDbl(txtHeight.Text) - Thickness
        Width = CDbl(txtWidth.Text) - Thickness
        ' Averaging the two depths keeps the area of the sloped side. D1 10 and D2 14 act as a 12"
        ' deep box before the wall thickness comes off.
        Depth = CDbl(txtD1.Text) + CDbl(txtD2.Text)
        Depth = (Depth / 2) - Thickness

        ' Calculate the volume in cu.ft.
        Volume = Height * Width * Depth / 1728

        Return CDec(Volume)
    End Function

    ''' <summary>
    ''' Swaps Depth for D1 and D2, the boxes CalcAngeledVolume reads.
    ''' </summary>
    Private Sub rbAngled_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbAngled.CheckedChanged
        PictureBox1.Image.Dispose() ' Frees the picture shown before
        PictureBox1.Image = Image.FromFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Enclosure.bmp"))
        lblDepth.Visible = False
        txtDepth.Visible = False
        lblD1.Visible = True
        txtD1.Visible = True
        lblD2.Visible = True
        txtD2.Visible = True
    End Sub

    Private Sub rbSquare_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbSquare.CheckedChanged
        PictureBox1.Image.Dispose() ' Frees the picture shown before
        PictureBox1.Image = Image.FromFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Enclosure2.bmp"))
        lblDepth.Visible = True
        txtDepth.Visible = True
        lblD1.Visible = False
        txtD1.Visible = False
        lblD2.Visible = False
        txtD2.Visible = False
    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        MessageBox.Show("Enclosure Builder v1.1.0. Created by Sample Author. Send comments to sample.author@mail.example. This application is designed to assist in the implementation of a subwoofer enclosure. NOTE: If using the dual enclosure feature, results may vary slightly, but are within .15 of the actual (that is, given the SQFT taken by the middle console or divider). If not using a divider between chambers, then use the single feature although it will be dual for correctness.", "Help and Comments from the developer", MessageBoxButtons.OK, MessageBoxIcon.None)
    End Sub
End Class
