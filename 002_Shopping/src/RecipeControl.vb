''' <summary>
''' Loads recipes from a sectioned text file into shared buffer fields, packs each one into a Page,
''' and shows them in a tree whose top two levels come from pairs of classification labels.
''' LoadDataFile passes each begin marker to a reader that fills _treeRows, the title and servings
''' fields, _classifications, _ingredientRows or _instructionLines. ReadInstructions ends each
''' recipe by calling CommitRecipe, which packs and then resets those buffers, so the text section
''' must come last in a recipe. Selecting a recipe node fills the editor and the ingredient list and
''' shows a price total. A second path saves and reloads the tree through a PageCollection using
''' label paths joined with semicolons.
''' </summary>
Public Class RecipeControl
    Public _recipes As New Collection
    Public _store As New PageCollection
    Public _currentRecipe As Page
    ''' <summary>
    ''' Column 0 of each entry holds a top-level label and column 1 a second-level label; entries
    ''' grow along the second dimension, and the array starts with one empty entry.
    ''' </summary>
    Public _treeRows(1, 0) As Object
    Public _recipeTitle As String
    Public _recipeServings As String
    ''' <summary>
    ''' Label pairs of the recipe being read, in the same layout as _treeRows; RebuildTree matches
    ''' them against the tree labels and AddRecipeNodes turns each pair into a two-part path.
    ''' </summary>
    Public _classifications(1, 0) As String
    ''' <summary>
    ''' Five fields per ingredient, entries along the second dimension; ShowRecipe uses field 2 as
    ''' the quantity and field 4 as the unit price.
    ''' </summary>
    Public _ingredientRows(4, 0) As String
    Public _instructionLines(0) As String
    ''' <summary>
    ''' Guest count that the quantities in IngredientList currently correspond to; set by ShowRecipe
    ''' and after each rescale.
    ''' </summary>
    Public _baseServings As Integer

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        'v0.24 - Construction des column du listview
        With IngredientList.Columns
            ' The column order matches the five fields of an ingredient row, which ShowRecipe adds
            ' in the same order.
            .Add(GetResourceText("Article_"), 100, HorizontalAlignment.Left)
            .Add(GetResourceText("Categ_"), 60, HorizontalAlignment.Left)
            .Add(GetResourceText("Qte_"), 60, HorizontalAlignment.Left)
            .Add(GetResourceText("Unit_"), 60, HorizontalAlignment.Left)
            .Add(GetResourceText("Prix"), 60, HorizontalAlignment.Left)
        End With
        'fin de v0.24 - Construction des column du listview

    End Sub

    Private Sub RecipeControl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadDataFile(MainForm.AppDirectory & "\Test.txt")
    End Sub

    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        ' True appends after the recipes instead of overwriting them; LoadDataFile skips the lines
        ' outside its sections.
        Dim writer As New IO.StreamWriter(MainForm.AppDirectory & "\Test.txt", True, System.Text.Encoding.UTF8)
        Dim index As Integer

        writer.WriteLine("#Ind. debut#")

        ' The number of text lines is written ahead of the lines themselves, and the block ends
        ' with its own end marker.
        writer.WriteLine(RecipeText.Lines.Length)

        'Ecriture du text de la recette ligne par ligne dans le fichier.
        For index = 0 To RecipeText.Lines.Length - 1
            writer.WriteLine(RecipeText.Lines(index))
        Next
        writer.WriteLine("#Ind. Fin#")

        writer.Close()
    End Sub

    ''' <summary>
    ''' Any exception while reading, including one from a section reader, shows a message and End
    ''' then terminates the whole application.
    ''' </summary>
    Public Sub LoadDataFile(ByVal fileName As String)
        'Lecture de la base de données
        Try
            Dim line As String
            Dim reader As New IO.StreamReader(fileName, System.Text.Encoding.UTF8)

            ' Only the tree rows are reset here; the per-recipe buffers are emptied by
            ' CommitRecipe after each recipe.
            ReDim _treeRows(1, 0)

            'Vidage de la liste des recettes.
            UtilityHelpers.ClearCollection(_recipes)

            ' Each section reader consumes lines up to and including its end marker, so the next
            ' ReadLine resumes after that section; the loop stops when ReadLine returns Nothing at
            ' end of file.
            Do
                line = reader.ReadLine()
                If line = "#TV.b#" Then
                    ReadTreeSection(reader)
                End If
                If line = "#Tete.b#" Then
                    ReadHeader(reader)
                End If
                If line = "#Classif.b#" Then
                    ReadClassifications(reader)
                End If
                If line = "#Ingr.b#" Then
                    ReadIngredients(reader)
                End If
                If line = "#Txt.b#" Then
                    ReadInstructions(reader)
                End If
            Loop Until line Is Nothing

            ' The tree is built only after every recipe has been committed, because RebuildTree
            ' looks recipes up in _recipes.
            RebuildTree()
            reader.Close()
        Catch
            Dim message As String
            message = "Erreur de lecturesssss du fichier de données"
            UtilityHelpers.ShowMessage(message)
            End
        End Try
    End Sub

    ''' <summary>
    ''' Reads "label;label" lines until "#TV.e#", so the section needs at least one row and each
    ''' line needs a semicolon, or parts(1) throws. The array grows only when another row follows,
    ''' so no empty entry is left at the end; rows A;B and A;C give entries (A,B) and (A,C).
    ''' </summary>
    Public Sub ReadTreeSection(ByVal reader As IO.StreamReader)
        Dim line As String
        Dim parts() As String

        line = reader.ReadLine()

        Do
            parts = Split(line, ";")
            _treeRows(0, UBound(_treeRows, 2)) = parts(0)
            _treeRows(1, UBound(_treeRows, 2)) = parts(1)
            line = reader.ReadLine()

            If line <> "#TV.e#" Then
                ReDim Preserve _treeRows(1, UBound(_treeRows, 2) + 1)
            End If

        Loop Until line = "#TV.e#"
    End Sub

    ''' <summary>
    ''' The header is exactly two lines, the title and then the servings text, with no end marker.
    ''' </summary>
    Public Sub ReadHeader(ByVal reader As IO.StreamReader)
        _recipeTitle = reader.ReadLine()
        _recipeServings = reader.ReadLine()
    End Sub

    ''' <summary>
    ''' Same reading pattern as ReadTreeSection; the first pair lands at index 0 because
    ''' CommitRecipe reset the array after the previous recipe.
    ''' </summary>
    Public Sub ReadClassifications(ByVal reader As IO.StreamReader)
        Dim line As String
        Dim parts() As String
        line = reader.ReadLine()

        Do
            parts = Split(line, ";")
            _classifications(0, UBound(_classifications, 2)) = parts(0)
            _classifications(1, UBound(_classifications, 2)) = parts(1)
            line = reader.ReadLine()

            If line <> "#Classif.e#" Then
                ReDim Preserve _classifications(1, UBound(_classifications, 2) + 1)
            End If

        Loop Until line = "#Classif.e#"
    End Sub

    ''' <summary>
    ''' Each line needs at least five semicolon-separated fields, and any extra fields are ignored.
    ''' rowIndex is a String that is converted on each step; three ingredient lines leave
    ''' _ingredientRows sized (4, 2).
    ''' </summary>
    Public Sub ReadIngredients(ByVal reader As IO.StreamReader)
        Dim line As String
        Dim rowIndex As String = 0
        Dim parts() As String
        Dim column As Integer

        line = reader.ReadLine()

        Do
            parts = Split(line, ";")
            For column = 0 To 4
                _ingredientRows(column, CInt(rowIndex)) = parts(column)
            Next
            line = reader.ReadLine()

            rowIndex = CDbl(rowIndex) + 1.0#

            If line <> "#Ingr.e#" Then
                ReDim Preserve _ingredientRows(4, CInt(rowIndex))
            End If
        Loop Until line = "#Ingr.e#"

    End Sub

    ''' <summary>
    ''' Lines are stored verbatim until "#Txt.e#". Because the commit happens here, a recipe without
    ''' a text section is never added.
    ''' </summary>
    Public Sub ReadInstructions(ByVal reader As IO.StreamReader)
        Dim line As String
        Dim lineIndex As String = 0
        line = reader.ReadLine()

        Do

            _instructionLines(CInt(lineIndex)) = line
            line = reader.ReadLine()

            If line <> "#Txt.e#" Then
                lineIndex = CDbl(lineIndex) + 1.0#
                ReDim Preserve _instructionLines(CInt(lineIndex))
            End If

        Loop Until line = "#Txt.e#"

        CommitRecipe()
    End Sub

    ''' <summary>
    ''' Adds one root for each distinct top label, in order of first appearance. Under it, one child
    ''' is added for each row with that label, and under each child, a node for every recipe with a
    ''' matching label pair. For rows (A,B), (A,C) and (D,E), roots A and D are created, and A gets
    ''' children B and C.
    ''' </summary>
    Public Sub RebuildTree()
        Dim other As Integer
        Dim rootIndex As Integer = 0
        Dim found As Boolean = False
        Dim seen(1) As String
        Dim childIndex As Integer = 0
        Dim row As Integer
        Dim seenIndex As Integer
        Dim headerIndex As Integer
        Dim recipeNode As TreeNode

        RecipeTree.BeginUpdate()
        RecipeTree.Nodes.Clear()

        For row = 0 To UBound(_treeRows, 2) Step 1
            ' Scanning starts at index 1, so slot 0 of seen is never used for matching.
            For seenIndex = 1 To UBound(seen, 1) Step 1
                If _treeRows(0, row) = seen(seenIndex) Then
                    found = True
                End If
            Next

            If found = False Then
                ReDim Preserve seen(UBound(seen, 1) + 1)
                seen(UBound(seen, 1)) = _treeRows(0, row)

                Me.RecipeTree.Nodes.Add(New TreeNode(CStr(_treeRows(0, row))))

                For other = 0 To UBound(_treeRows, 2) Step 1
                    If _treeRows(0, row) = _treeRows(0, other) Then
                        Me.RecipeTree.Nodes(rootIndex).Nodes.Add(New TreeNode(CStr(_treeRows(1, other))))

                        ' The field _currentRecipe is the loop variable, so afterwards it holds
                        ' the last recipe in _recipes.
                        For Each Me._currentRecipe In Me._recipes
                            For headerIndex = 0 To Me._currentRecipe.Headers.GetLength(1) - 1 Step 1
                                ' A recipe with several matching pairs appears under each matching
                                ' child, and every node carries the same Page in its Tag.
                                If (Me._currentRecipe.Headers(0, headerIndex) = RecipeTree.Nodes(rootIndex).Text) And (Me._currentRecipe.Headers(1, headerIndex) = _treeRows(1, other)) Then

                                    recipeNode = New TreeNode(Me._currentRecipe.Title)
                                    recipeNode.Tag = Me._currentRecipe
                                    RecipeTree.Nodes(rootIndex).Nodes(childIndex).Nodes.Add(recipeNode)
                                End If
                            Next
                        Next

                        ' childIndex points at the child just added, so recipe nodes land under
                        ' it; it is reset to 0 when moving to the next root.
                        childIndex = childIndex + 1

                    End If

                Next
                rootIndex = rootIndex + 1
                childIndex = 0
            Else
                ' found is cleared only on this branch; a new label leaves it False already.
                found = False
            End If
        Next
        RecipeTree.EndUpdate()
    End Sub

    ''' <summary>
    ''' The Page receives the buffer arrays themselves. The ReDim calls below give the fields new
    ''' arrays, so the next recipe does not write into a committed one.
    ''' </summary>
    Public Sub CommitRecipe()
        Dim recipe As New Page

        recipe.Title = _recipeTitle 'Titre
        ' Val reads leading digits: "4 personnes" gives 4, and text with no leading number gives
        ' 0.
        recipe.Scale = Val(_recipeServings) 'personnes
        recipe.Headers = _classifications 'Classif
        recipe.Cells = _ingredientRows 'ingredient
        recipe.Notes = _instructionLines 'text
        ' The image taken is whatever the picture box shows at this moment.
        recipe.Thumbnail = RecipePicture.Image 'Image

        ' The title is the collection key; a duplicate title makes Collection.Add throw, which
        ' LoadDataFile turns into a message and exit.
        _recipes.Add(recipe, recipe.Title, Nothing, Nothing)

        _store.AddPage(recipe)

        _recipeTitle = ""
        _recipeServings = ""
        ReDim _classifications(1, 0)
        ReDim _ingredientRows(4, 0)
        ReDim _instructionLines(0)

    End Sub

    ''' <summary>
    ''' Only recipe nodes carry a Tag, so selecting a label node changes nothing.
    ''' </summary>
    Private Sub RecipeTree_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles RecipeTree.AfterSelect

        If Not e.Node.Tag Is Nothing Then
            ShowRecipe(CType(e.Node.Tag, Page))
        End If
    End Sub

    ''' <summary>
    ''' Cells.Length / 5 is the number of rows, since each row has five fields. The total adds
    ''' quantity times price for each row: 2 at 1.5 plus 1 at 3 gives 6, shown as currency in the
    ''' current culture. Both fields must convert to numbers.
    ''' </summary>
    Public Sub ShowRecipe(ByVal recipe As Page)
        Dim index As Integer
        Dim total As Single

        NamePanel.Text = recipe.Title
        ServingsComboBox.Text = recipe.Scale
        _baseServings = recipe.Scale
        RecipeText.Lines = recipe.Notes
        RecipePicture.Image = recipe.Thumbnail

        RecipePicture.Refresh()

        IngredientList.Items.Clear()
        For index = 0 To (recipe.Cells.Length / 5) - 1
            Dim item As New ListViewItem(recipe.Cells(0, index))
            item.SubItems.Add(recipe.Cells(1, index))
            item.SubItems.Add(recipe.Cells(2, index))
            item.SubItems.Add(recipe.Cells(3, index))
            item.SubItems.Add(recipe.Cells(4, index))

            IngredientList.Items.Add(item)

            total = total + recipe.Cells(2, index) * recipe.Cells(4, index)
        Next

        StatusBar.Text = total.ToString("C")
    End Sub

    Private Sub ServingsComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ServingsComboBox.SelectedIndexChanged
        Dim index As Integer

        For index = 0 To IngredientList.Items.Count - 1
            ' Quantity is rescaled from the previous guest count, e.g. 300 for 4 guests
            ' becomes 300 / 4 * 6 = 450 for 6. With _baseServings at 0 the division gives
            ' Infinity or NaN, so quantities with no guest count are left as they are.
            If _baseServings <> 0 Then
                IngredientList.Items(index).SubItems(2).Text = CDbl(IngredientList.Items(index).SubItems(2).Text) / _baseServings * Val(ServingsComboBox.Text)
            End If
        Next

        ' The new count becomes the base for the next change, even when the old base was 0 and
        ' nothing was rescaled.
        _baseServings = Val(ServingsComboBox.Text)
    End Sub

    ''' <summary>
    ''' Labels are added first so that label nodes without recipes also appear; recipe nodes are
    ''' then hung under their label paths.
    ''' </summary>
    Private Sub TestInButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestInButton.Click
        Dim label As String
        Dim recipe As Page

        _store.LoadFromFile("C:\temp\recettesDB.txt")

        RecipeTree.Nodes.Clear()

        For Each label In _store.Labels
            FindOrCreateNode(label)
        Next

        For Each recipe In _store
            AddRecipeNodes(recipe)
        Next
    End Sub

    ''' <summary>
    ''' Splits the path on ";", finds or creates the matching root, then goes one level down for
    ''' each further part, creating any missing child. "A;B" returns node B under root A. A one-part
    ''' path finds or creates the root but returns Nothing.
    ''' </summary>
    Private Function FindOrCreateNode(ByVal path As String) As TreeNode
        Dim parts() As String
        Dim count As Integer
        Dim current As TreeNode
        Dim rootNode As TreeNode
        Dim level As Integer
        Dim child As TreeNode
        Dim match As TreeNode

        parts = path.Split(";"c)
        count = parts.GetLength(0)
        If Not count = 0 Then
            If RecipeTree.GetNodeCount(False) = 0 Then
                RecipeTree.Nodes.Add(parts(0))
            End If
            current = Nothing
            ' The loop does not exit on a match, so with duplicate root texts the last one is
            ' used.
            For Each rootNode In RecipeTree.Nodes
                If rootNode.Text = parts(0) Then
                    current = rootNode
                End If
            Next
            If current Is Nothing Then
                current = RecipeTree.Nodes.Add(parts(0))
            End If
            For level = 1 To count - 1
                match = Nothing
                For Each child In current.Nodes
                    If child.Text = parts(level) Then
                        match = child
                        Exit For
                    End If
                Next
                If match Is Nothing Then
                    current = current.Nodes.Add(parts(level))
                    match = current
                Else
                    current = match
                End If
            Next
            Return match
        End If
    End Function

    ''' <summary>
    ''' Adds one recipe node for each label pair, so a recipe with two pairs appears twice, both
    ''' tagged with the same Page.
    ''' </summary>
    Private Sub AddRecipeNodes(ByVal recipe As Page)
        Dim count As Integer
        Dim index As Integer
        Dim parentNode As TreeNode
        Dim recipeNode As TreeNode

        count = recipe.Headers.GetLength(1)
        For index = 0 To count - 1
            parentNode = FindOrCreateNode(recipe.Headers(0, index) & ";" & recipe.Headers(1, index))
            recipeNode = parentNode.Nodes.Add(recipe.Title)
            recipeNode.Tag = recipe
        Next
    End Sub

    Private Sub TestOutButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TestOutButton.Click
        Dim node As TreeNode

        ' The store is emptied first, and CollectNode then refills it from the tree as it now
        ' stands.
        _store.ResetAll()
        For Each node In RecipeTree.Nodes
            CollectNode(node)
        Next
        _store.SaveToFile("C:\temp\recettesDB.txt")
    End Sub

    ''' <summary>
    ''' Visits children before their parent. A label node stores its path from the root joined with
    ''' ";", so B under A gives "A;B", the form FindOrCreateNode splits when reloading. AddPage is
    ''' called once for each recipe node.
    ''' </summary>
    Private Sub CollectNode(ByVal node As TreeNode)
        Dim child As TreeNode
        Dim path As String
        Dim ancestor As TreeNode

        For Each child In node.Nodes
            CollectNode(child)
        Next
        If node.Tag Is Nothing Then
            path = node.Text
            ancestor = node
            While Not ancestor.Parent Is Nothing
                path = ancestor.Parent.Text & ";" & path
                ancestor = ancestor.Parent
            End While
            _store.Labels.Add(path)
        Else
            _store.AddPage(CType(node.Tag, Page))
        End If
    End Sub

    ''' <summary>
    ''' Affects only the picture box; CommitRecipe takes whatever image is shown when it runs.
    ''' </summary>
    Private Sub ClearImageButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearImageButton.Click
        RecipePicture.Image = Nothing
    End Sub

    Private Sub DeleteMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteMenuItem.Click
        ' Only the selected node is removed; other nodes showing the same recipe stay in the
        ' tree. Only a recipe node can be deleted.
        If RecipeTree.SelectedNode Is Nothing OrElse RecipeTree.SelectedNode.Tag Is Nothing Then Exit Sub
        ' The Page is removed from the store before the node, while its Tag can still be read
        ' through SelectedNode.
        _store.RemovePage(CType(RecipeTree.SelectedNode.Tag, Page))
        RecipeTree.SelectedNode.Remove()
    End Sub
End Class
