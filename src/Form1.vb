Public Class Form1

    Private Sub CytetixTableBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles CytetixTableBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push the pending edit into the DataSet first; otherwise UpdateAll
        ' would miss the last change typed. Mono's Validate does nothing, so ValidateChildren does it.
        Me.ValidateChildren()
        Me.CytetixTableBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.CytetixDataDataSet)

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CytetixTableTableAdapter.Fill(Me.CytetixDataDataSet.CytetixTable)

    End Sub

    Private Sub CytetixTableBindingSource_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles CytetixTableBindingSource.ListChanged
        ' Mono's BindingSource.AddNew leaves the position on the recipe shown; move onto the new one.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then CytetixTableBindingSource.Position = e.NewIndex

    End Sub

    Private Sub PrintButton_Click(sender As Object, e As EventArgs) Handles PrintButton.Click
        PrintDialog1.Document = PrintDocument1

        'Check if User clicked "OK".
        If PrintDialog1.ShowDialog() = DialogResult.OK Then
            PrintDocument1.Print()
        End If

    End Sub

    Private Sub PrtPrevButton_Click(sender As Object, e As EventArgs) Handles PrtPrevButton.Click
        'Preview Recipes
        PrintPreviewDialog1.Document = PrintDocument1
        PrintPreviewDialog1.ShowDialog()

    End Sub
    Private Sub PrintDocument1_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        'Print the recipe instructions
        Dim printFont As New Font("Arial", 10, FontStyle.Regular)
        ' All text goes on one page, starting 100 units in from the top-left corner.
        e.Graphics.DrawString(RCPDetailRichTextBox.Text, printFont, Brushes.Black, 100, 100)
        printFont.Dispose()

    End Sub

    Private Sub ToolStripTextBox1_Click(sender As Object, e As EventArgs) Handles ToolStripTextBox1.Click

    End Sub

    Private Sub ToolStripTextBox1_ReadOnlyChanged(sender As Object, e As EventArgs) Handles ToolStripTextBox1.ReadOnlyChanged

    End Sub

    ''' <summary>
    ''' Setting Filter replaces any category filter, so only the last-typed search box applies.
    ''' Doubling each quote keeps typed quotes inside the string literal, and brackets around *, %,
    ''' [ and ] match them as typed, not as wildcards. Empty text gives "Like
    ''' '%'", which lists every row with a name.
    ''' </summary>
    Private Sub ToolStripTextBox1_TextChanged(sender As Object, e As EventArgs) Handles ToolStripTextBox1.TextChanged
        'Search the database for the recipes that matches whats typed into the text box
        ' Mono keeps a position past the filtered list, and throws on MoveFirst after the Filter line.
        CytetixTableBindingSource.MoveFirst()
        CytetixTableBindingSource.Filter = "RCPName Like '" & System.Text.RegularExpressions.Regex.Replace(ToolStripTextBox1.Text.Replace("'", "''"), "[*%\[\]]", "[$0]") & "%'"
    End Sub
    ''' <summary>
    ''' This replaces any name filter, so the two searches never combine.
    ''' </summary>
    Private Sub TxtBoxSerchC_TextChanged(sender As Object, e As EventArgs) Handles TxtBoxSerchC.TextChanged
        'Search the database for the recipes Catagory that matches whats typed into the text box
        ' Mono keeps a position past the filtered list, and throws on MoveFirst after the Filter line.
        CytetixTableBindingSource.MoveFirst()
        CytetixTableBindingSource.Filter = "Catagory Like '" & System.Text.RegularExpressions.Regex.Replace(TxtBoxSerchC.Text.Replace("'", "''"), "[*%\[\]]", "[$0]") & "%'"
    End Sub

    Private Sub BtnPageSetup_Click(sender As Object, e As EventArgs) Handles BtnPageSetup.Click
        PageSetupDialog1.Document = PrintDocument1
        PageSetupDialog1.Document.DefaultPageSettings.Color = False
        PageSetupDialog1.ShowDialog()

    End Sub

    Private Sub BtnAbout_Click(sender As Object, e As EventArgs) Handles BtnAbout.Click
        FrmInstructions.Show()

    End Sub
End Class
