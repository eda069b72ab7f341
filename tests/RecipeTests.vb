''' <summary>
''' Loads a RecipeControl from a fixture Test.txt copied into the application folder and checks the
''' recipe tree, the details shown for a selection, saving, the text export and import buttons,
''' deletion, and the binary format of pages. Tree prints a node collection as nested text so a
''' whole tree is compared as one string, and Recipe finds a recipe at the third level, under a root
''' and a classification.
''' </summary>
Public Class RecipeTests
    Private Shared Function Loaded() As RecipeControl
        MainForm.AppDirectory = App.Folder
        ' The copy overwrites the file each time, since Save and Delete change it.
        IO.File.Copy(IO.Path.Combine(App.Source, "Test.txt"), IO.Path.Combine(App.Folder, "Test.txt"), True)
        Dim recipes As New RecipeControl
        ' CreateControl makes the control load its data without being placed on a visible form.
        recipes.CreateControl()
        Return recipes
    End Function

    Private Shared Function Tree(ByVal nodes As TreeNodeCollection) As String
        Return String.Join(",", nodes.Cast(Of TreeNode)().Select(Function(n) n.Text & If(n.Nodes.Count > 0, "(" & Tree(n.Nodes) & ")", "")))
    End Function

    Private Shared Function Recipe(ByVal recipes As RecipeControl, ByVal title As String) As TreeNode
        Dim all = recipes.RecipeTree.Nodes.Cast(Of TreeNode)().SelectMany(Function(r) r.Nodes.Cast(Of TreeNode)()).SelectMany(Function(c) c.Nodes.Cast(Of TreeNode)())
        Return all.First(Function(n) n.Text = title)
    End Function

    <Fact>
    Public Sub RecipesAreShownByClassification()
        Assert.Equal("Dishes(Starters(Tomato salad),Mains(Roast chicken)),Desserts(Cakes(Apple cake))", Tree(Loaded().RecipeTree.Nodes))
    End Sub

    <Fact>
    Public Sub SelectedRecipeShowsItsIngredientsAndTotalAndServingsRescaleThem()
        Dim recipes = Loaded()
        recipes.RecipeTree.SelectedNode = Recipe(recipes, "Tomato salad")
        Assert.Equal("Tomato salad", recipes.NamePanel.Text)
        Assert.Equal({"Cut the tomatoes in slices.", "Add the oil, salt and pepper."}, recipes.RecipeText.Lines)
        Assert.Equal((2.5).ToString("C"), recipes.StatusBar.Text)
        recipes.ServingsComboBox.SelectedItem = "6"
        ' Choosing 6 servings rewrites the quantity column of each ingredient row.
        Assert.Equal({"6", "3"}, recipes.IngredientList.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(2).Text))
    End Sub

    <Fact>
    Public Sub SaveWritesTheRecipeTextToTheDataFileAndKeepsItsRecipes()
        Dim recipes = Loaded()
        Dim before As String = Tree(recipes.RecipeTree.Nodes)
        recipes.RecipeText.Lines = {"First step.", "Second step."}
        recipes.SaveButton.PerformClick()
        ' The last five lines of the file hold the begin marker, the line count, the two lines and
        ' the end marker.
        Assert.Equal({"#Ind. debut#", "2", "First step.", "Second step.", "#Ind. Fin#"}, IO.File.ReadAllLines(IO.Path.Combine(App.Folder, "Test.txt")).Reverse().Take(5).Reverse())
        Dim again As New RecipeControl
        again.CreateControl()
        ' A new control reading the saved file shows the same tree.
        Assert.Equal(before, Tree(again.RecipeTree.Nodes))
    End Sub

    <Fact>
    Public Sub TestOutThenTestInRebuildsTheSameTreeAndDeleteRemovesARecipe()
        IO.Directory.CreateDirectory("C:/temp")
        Dim recipes = Loaded()
        Dim before As String = Tree(recipes.RecipeTree.Nodes)
        recipes.TestOutButton.PerformClick()
        ' The tree is cleared so that only TestIn can rebuild it.
        recipes.RecipeTree.Nodes.Clear()
        recipes.TestInButton.PerformClick()
        Assert.Equal(before, Tree(recipes.RecipeTree.Nodes))
        ' Delete with no selection, and then with the top-level Desserts node, leaves the tree
        ' unchanged.
        recipes.RecipeTree.SelectedNode = Nothing
        recipes.DeleteMenuItem.PerformClick()
        recipes.RecipeTree.SelectedNode = recipes.RecipeTree.Nodes(1)
        recipes.DeleteMenuItem.PerformClick()
        Assert.Equal(before, Tree(recipes.RecipeTree.Nodes))
        recipes.RecipeTree.SelectedNode = Recipe(recipes, "Apple cake")
        recipes.DeleteMenuItem.PerformClick()
        Assert.Equal("Dishes(Starters(Tomato salad),Mains(Roast chicken)),Desserts(Cakes)", Tree(recipes.RecipeTree.Nodes))
        ' The deleted recipe is gone from the store as well as from the tree.
        Assert.DoesNotContain(recipes._store.Cast(Of Page)(), Function(p) p.Title = "Apple cake")
    End Sub

    <Fact>
    Public Sub PagesSurviveTheBinaryRoundTrip()
        Dim pages As New PageCollection
        Dim page As New Page
        page.Title = "Soup"
        page.Scale = 3
        page.Headers = New String(,) {{"Dishes", "Soups"}, {"Starters", "Hot"}}
        page.Cells = New String(,) {{"Leek"}, {"Fruit and vegetables"}, {"2"}, {"piece"}, {"0.8"}}
        page.Notes = {"Boil.", "Mix."}
        pages.Labels.Add("Dishes;Starters")
        pages.AddPage(page)
        Dim buffer As New IO.MemoryStream
        ' The Boolean chooses the direction: False writes with the writer, True reads with the
        ' reader.
        pages.Serialize(New IO.BinaryWriter(buffer), False)
        buffer.Position = 0
        Dim read As New PageCollection
        read.Serialize(New IO.BinaryReader(buffer), True)
        Dim back As Page = read("Soup")
        Assert.Equal({"Dishes;Starters"}, read.Labels.Cast(Of String)())
        Assert.Equal(3.0F, back.Scale)
        Assert.Equal(page.Headers, back.Headers)
        Assert.Equal(page.Cells, back.Cells)
        Assert.Equal(page.Notes, back.Notes)
    End Sub

    <Theory>
    <InlineData(-1, 1)>
    <InlineData(100000, 100000)>
    Public Sub CorruptTableSizesAreRefused(ByVal columns As Integer, ByVal rows As Integer)
        Dim buffer As New IO.MemoryStream
        Dim writer As New IO.BinaryWriter(buffer)
        writer.Write(1) : writer.Write("Soup") : writer.Write(columns) : writer.Write(rows)
        ' Padding gives the reader bytes to consume, so the refusal comes from the sizes and not
        ' from the end of the stream.
        writer.Write(New Byte(63) {})
        buffer.Position = 0
        ' Both a negative column count and a table of 100000 by 100000 are refused with
        ' InvalidDataException.
        Assert.Throws(Of IO.InvalidDataException)(Sub() Call New Page().Serialize(New IO.BinaryReader(buffer), True))
    End Sub
End Class
