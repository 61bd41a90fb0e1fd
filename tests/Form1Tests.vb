Imports System.Diagnostics
Imports System.IO

''' <summary>
''' The jobs of the main form, each through Form1 as the program creates and shows it, on a
''' temporary database made from the shipped schema.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Field initializers run in declaration order, so the temporary database's folder is set
    ''' before Form1 is created and loads its recipes. Each test gets its own class instance, and so
    ''' its own fresh database.
    ''' </summary>
    Private ReadOnly databaseFile As String = UseTemporaryDatabase()
    Private ReadOnly form As Form1 = StartMainForm()

    ''' <summary>
    ''' The main form as My.MyApplication's OnCreateMainForm names it, shown as Run shows it.
    ''' </summary>
    Private Shared Function StartMainForm() As Form1
        ' The default instance is the same Form1 each time until Dispose disposes it; after that,
        ' My.Forms creates a new one for the next test.
        Dim mainForm = CyteTix.My.MyProject.Forms.Form1
        mainForm.Show()
        ' Lets the Load handler and the pending binding messages run, so the first recipe is on
        ' screen before a test reads it.
        Application.DoEvents()
        Return mainForm
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Types into a box as a user does; the box is left only when the next one is typed into.
    ''' </summary>
    Private Sub TypeInto(box As Control, text As String)
        ' Focusing this box first makes the box typed into before it lose focus. The last box
        ' typed into stays focused, so a save has to take its text without the box ever being
        ' left.
        box.Focus()
        box.Text = text
    End Sub

    Private Function Shown() As String
        ' Pumps messages so a navigation or filter change reaches the bound boxes. The result has
        ' StoredRecipes' "Catagory|RCPName|RCPDetail" shape, so the two compare directly.
        Application.DoEvents()
        Return form.CatagoryTextBox.Text & "|" & form.RCPNameTextBox.Text & "|" & form.RCPDetailRichTextBox.Text
    End Function

    ''' <summary>
    ''' The names of the recipes that the list shows.
    ''' </summary>
    Private Function Listed() As String()
        ' Enumerating the BindingSource rather than the table follows its current filter, so this
        ' is what a search leaves listed.
        Return form.CytetixTableBindingSource.Cast(Of DataRowView)().Select(Function(view) view("RCPName").ToString()).ToArray()
    End Function

    ''' <summary>
    ''' Runs the click, answering the modal dialog that it opens with check, which closes it.
    ''' </summary>
    Private Shared Sub ClickAndAnswer(click As Action, check As Action(Of Form))
        Dim answered = False
        ' A Forms timer ticks on the UI thread inside the modal dialog's own message loop, so it
        ' runs while click is still blocked in ShowDialog. It polls every 300 ms.
        Dim timer As New Timer With {.Interval = 300}
        AddHandler timer.Tick,
            Sub()
                Dim dialog = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(open) open.Modal)
                If dialog Is Nothing Then Return
                ' Stopping before check runs keeps a later tick, pumped while check works, from
                ' calling it a second time.
                timer.Stop()
                answered = True
                ' check has to close the dialog, or click never returns. If no dialog opens, click
                ' returns on its own and answered stays False.
                check(dialog)
            End Sub
        timer.Start()
        click()
        timer.Dispose()
        Assert.True(answered, "no dialog opened")
    End Sub

    <Fact>
    Public Sub StartLoadsTheStoredRecipes()
        Assert.Equal("EvraTo", form.Text)
        Assert.Equal("Martha's Cookbook", form.LblTitle.Text)
        ' The table's rows in load order must match the database's rows in RecNum order, field for
        ' field.
        Assert.Equal(StoredRecipes(databaseFile),
                     form.CytetixDataDataSet.CytetixTable.Rows.Cast(Of DataRow)().Select(Function(row) row("Catagory") & "|" & row("RCPName") & "|" & row("RCPDetail")))
    End Sub

    <Fact>
    Public Sub BrowseShowsEachRecipe()
        Dim stored = StoredRecipes(databaseFile)
        ' The tests rely on the schema's two sample recipes: Breakfast "Pancakes" first, then
        ' "Martha's Baked Apples".
        Assert.Equal(stored(0), Shown())
        form.BindingNavigatorMoveNextItem.PerformClick()
        Assert.Equal(stored(1), Shown())
        form.BindingNavigatorMoveFirstItem.PerformClick()
        Assert.Equal(stored(0), Shown())
        Assert.Equal("of 2", form.BindingNavigatorCountItem.Text)
    End Sub

    <Fact>
    Public Sub AddedRecipeIsStoredAndCanBeEditedAgain()
        Dim samples = StoredRecipes(databaseFile)
        ' The new row has a negative RecNum until it is saved.
        form.BindingNavigatorAddNewItem.PerformClick()
        TypeInto(form.CatagoryTextBox, "Soup")
        TypeInto(form.RCPNameTextBox, "Leek Soup")
        TypeInto(form.RCPDetailRichTextBox, "Simmer leeks.")
        form.CytetixTableBindingNavigatorSaveItem.PerformClick()
        Assert.Equal(samples.Concat({"Soup|Leek Soup|Simmer leeks."}), StoredRecipes(databaseFile))

        ' This second save only updates in place if the first save gave the row back its database
        ' RecNum. Otherwise it would insert again, and the count below would be 2.
        TypeInto(form.RCPDetailRichTextBox, "Simmer leeks in stock.")
        form.CytetixTableBindingNavigatorSaveItem.PerformClick()
        Assert.Equal(1, StoredRecipes(databaseFile).Where(Function(recipe) recipe.StartsWith("Soup|Leek Soup|")).Count())
        Assert.Contains("Soup|Leek Soup|Simmer leeks in stock.", StoredRecipes(databaseFile))
    End Sub

    <Fact>
    Public Sub EditedRecipeIsStored()
        form.BindingNavigatorMoveFirstItem.PerformClick()
        TypeInto(form.RCPNameTextBox, "Buttermilk Pancakes")
        form.CytetixTableBindingNavigatorSaveItem.PerformClick()
        ' In RecNum order, First() is the recipe that MoveFirst selected.
        Assert.StartsWith("Breakfast|Buttermilk Pancakes|", StoredRecipes(databaseFile).First())
    End Sub

    <Fact>
    Public Sub DeletedRecipeIsGone()
        form.BindingNavigatorMoveFirstItem.PerformClick()
        form.BindingNavigatorDeleteItem.PerformClick()
        form.CytetixTableBindingNavigatorSaveItem.PerformClick()
        Assert.DoesNotContain(StoredRecipes(databaseFile), Function(recipe) recipe.Contains("Pancakes"))
        Assert.Contains(StoredRecipes(databaseFile), Function(recipe) recipe.Contains("Baked Apples"))
    End Sub

    <Fact>
    Public Sub SearchByNameListsTheNamesThatStartWithTheText()
        Assert.True(form.ToolStripTextBox1.Width >= 100, "the empty Search Recipes box has no room to click into")
        ' Starting at the last record shows that filtering moves the position to the first match,
        ' stored recipe 0.
        form.BindingNavigatorMoveLastItem.PerformClick()
        ' The search is a case-insensitive match at the start of the name. "pan" finds "Pancakes",
        ' while "cakes", which is only inside the name, finds nothing.
        form.ToolStripTextBox1.Text = "pan"
        Assert.Equal({"Pancakes"}, Listed())
        Assert.Equal(StoredRecipes(databaseFile)(0), Shown())
        ' An apostrophe and "[" are searched as plain characters: the first finds its recipe, and
        ' the second lists nothing without throwing.
        form.ToolStripTextBox1.Text = "Martha's"
        Assert.Equal({"Martha's Baked Apples"}, Listed())
        form.ToolStripTextBox1.Text = "cakes"
        Assert.Empty(Listed())
        Assert.Equal("of 0", form.BindingNavigatorCountItem.Text)
        form.ToolStripTextBox1.Text = "["
        Assert.Empty(Listed())
        form.ToolStripTextBox1.Text = ""
        ' Clearing the box lists every recipe again, in its original order.
        Assert.Equal({"Pancakes", "Martha's Baked Apples"}, Listed())
    End Sub

    <Fact>
    Public Sub SearchByCategoryListsTheCategoriesThatStartWithTheText()
        form.BindingNavigatorMoveLastItem.PerformClick()
        form.TxtBoxSerchC.Text = "Break"
        Assert.Equal({"Pancakes"}, Listed())
        Assert.Equal(StoredRecipes(databaseFile)(0), Shown())
        ' "*" is taken literally and matches no category.
        form.TxtBoxSerchC.Text = "*"
        Assert.Empty(Listed())
    End Sub

    <Fact>
    Public Sub PrintPreviewShowsThePageOfTheCurrentRecipe()
        form.BindingNavigatorMoveFirstItem.PerformClick()
        Dim pages = 0
        ' The preview renders its pages by raising PrintPage, so counting the events counts the
        ' pages. One recipe gives exactly one page.
        AddHandler form.PrintDocument1.PrintPage, Sub() pages += 1
        ClickAndAnswer(AddressOf form.PrtPrevButton.PerformClick,
            Sub(dialog)
                Assert.Same(form.PrintPreviewDialog1, dialog)
                Assert.Same(form.PrintDocument1, form.PrintPreviewDialog1.Document)
                dialog.Close()
            End Sub)
        Assert.Equal(1, pages)
    End Sub

    <Fact>
    Public Sub PageSetupOpensForThePrintDocumentInMonochrome()
        ' Setting DialogResult closes the modal dialog, which lets the click return.
        ClickAndAnswer(AddressOf form.BtnPageSetup.PerformClick, Sub(dialog) dialog.DialogResult = DialogResult.Cancel)
        Assert.Same(form.PrintDocument1, form.PageSetupDialog1.Document)
        Assert.False(form.PrintDocument1.DefaultPageSettings.Color)
    End Sub

    <Fact>
    Public Sub PrintWritesTheCurrentRecipesInstructions()
        form.BindingNavigatorMoveFirstItem.PerformClick()
        ' The default printer is expected to write each job as a PDF into this folder. Files
        ' already there are listed first so that only the new one counts.
        Dim folder = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Directory.CreateDirectory(folder)
        Dim before = Directory.GetFiles(folder, "*.pdf")
        ClickAndAnswer(AddressOf form.PrintButton.PerformClick, Sub(dialog) dialog.AcceptButton.PerformClick())

        Dim printed As String = Nothing
        ' This waits up to 60 × 500 ms = 30 s for the file to appear, then another 500 ms so it
        ' can finish being written.
        For attempt = 1 To 60
            printed = Directory.GetFiles(folder, "*.pdf").Except(before).FirstOrDefault()
            If printed IsNot Nothing Then Exit For
            Threading.Thread.Sleep(500)
        Next
        Assert.NotNull(printed)
        Threading.Thread.Sleep(500)
        ' With "-" as its output, pdftotext writes the text to standard output.
        Dim pdfToText = Process.Start(New ProcessStartInfo("pdftotext", """" & printed & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim text = pdfToText.StandardOutput.ReadToEnd()
        ' The PDF's text sets "fl" as one ligature.
        Assert.Equal(form.RCPDetailRichTextBox.Text.Split(CType(Nothing, Char()), StringSplitOptions.RemoveEmptyEntries),
                     text.Replace(ChrW(&HFB02), "fl").Split(CType(Nothing, Char()), StringSplitOptions.RemoveEmptyEntries))
    End Sub

    <Fact>
    Public Sub InstructionsOpensItsWindowAgainAfterClosing()
        ' A second round checks that a closed window opens again. Single checks that only one
        ' instance is open.
        For Each time In {1, 2}
            form.BtnAbout.PerformClick()
            Application.DoEvents()
            Dim instructions = Application.OpenForms.OfType(Of FrmInstructions)().Single()
            Assert.Contains("Save Data", instructions.TxtInstructions.Text)
            instructions.Close()
            Application.DoEvents()
        Next
    End Sub
End Class
