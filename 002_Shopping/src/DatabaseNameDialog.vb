' Lets the user name a new data file in the application directory and optionally seed it with
' records from an existing one. On load it lists the data files already present. OK validates the
' name, optionally reads the chosen source through LectureDansFichier into the public collections
' and the Placements array, then has EcrireDansFichier write those same fields out under the new
' name. The read resets the shared fields before parsing, and the write must come after it.
' MainForm.NewDatabaseName is cleared on load and on cancel, and is set to name plus extension
' only once every check has passed.
Imports DevComponents.DotNetBar
Imports System.IO

''' <summary>
''' Dialog that names a new database file, can fill it from an existing database, then writes it; it
''' leaves the new file name in MainForm.NewDatabaseName.
''' </summary>
Public Class DatabaseNameDialog
    Inherits RootForm
    ''' <summary>
    ''' Each collection is keyed by the item's name or label, filled by LectureDansFichier and
    ''' walked in that order by EcrireDansFichier.
    ''' </summary>
    Public ArticleItems As New Collection
    Public CategoryItems As New Collection
    Public UnitItems As New Collection
    Public ShopItems As New Collection
    ''' <summary>
    ''' EcrireDansFichier uses these fields as its For Each loop variables, so after a write each
    ''' one refers to the last item written of its kind.
    ''' </summary>
    Public CurrentArticle As Product
    Public CurrentCategory As NamedColorStyle
    Public CurrentUnit As DefaultColorStyle
    Public CurrentShop As Note
    ''' <summary>
    ''' Row 0 to 2 hold the three numbers of a T line and each column is one record; column 0 stays
    ''' an all-zero placeholder.
    ''' </summary>
    Public Placements(2, 0) As Integer

    ''' <summary>
    ''' OnlyCurrentRadio gets localized text only when ShopCode is "S" or "C"; any other code keeps
    ''' its designer text.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        UseExistingCheck.Text = GetLocalizedText("ReprendreDatas")
        AllDataRadio.Text = GetLocalizedText("ToutesDonnes")
        If ShopCode = "S" Then
            OnlyCurrentRadio.Text = GetLocalizedText("SeulementCUM")
        End If
        If ShopCode = "C" Then
            OnlyCurrentRadio.Text = GetLocalizedText("SeulementCU")
        End If
        MessageLabel.Text = GetLocalizedText("EntrezNomBdD")
        CancelButton.Text = GetLocalizedText("Annuler")
        OkButton.Text = GetLocalizedText("OK")
        Me.Text = GetLocalizedText("NouvBdD")
    End Sub

    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        ' Cancel leaves NewDatabaseName empty.
        MainForm.NewDatabaseName = ""
        Close()
    End Sub

    ''' <summary>
    ''' Checks run in a fixed order, and any failure shows a message and returns with the dialog
    ''' still open.
    ''' </summary>
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkButton.Click

        'Verifie si le nom est valide 
        If Verif(DatabaseNameBox.Text) = False Then
            Dim S As String = GetLocalizedText("NomInvalide")
            UtilityHelpers.ShowMessage(S)
            Exit Sub
        End If

        'Verifie si le fichier de bibli existe ou pas
        If UtilityHelpers.WarnIfFileExists(DatabaseNameBox.Text & MainForm.DataFileExtension) Then
            Exit Sub
        End If

        If DatabaseNameBox.Text = "" Then
            Dim S As String = GetLocalizedText("VousDevezNomFich")
            UtilityHelpers.ShowMessage(S)
            Exit Sub
        End If

        ' Lecture des données à copier depuis une ancienne BdD
        If UseExistingCheck.Checked Then
            If DatabaseListBox.SelectedItems.Count = 0 Then
                Dim S As String = GetLocalizedText("VousDevezBdD")
                UtilityHelpers.ShowMessage(S)
                Exit Sub
            Else
                ' Lecture des données de la base de donnée existante; a source that cannot be
                ' read leaves the dialog open.
                If Not LectureDansFichier(MainForm.AppDirectory & "\" & DatabaseListBox.SelectedItem & MainForm.DataFileExtension, AllDataRadio.Checked, True, True, True) Then Exit Sub
            End If
        End If
        ' Set just before writing, so a caller sees a non-empty name only after every check and
        ' the optional read succeeded.
        MainForm.NewDatabaseName = DatabaseNameBox.Text & MainForm.DataFileExtension

        EcrireDansFichier(MainForm.AppDirectory & "\" & MainForm.NewDatabaseName)

        ' Valide on quitte
        Close()

    End Sub

    Private Sub fNewBdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        MainForm.NewDatabaseName = ""

        ' On recherche les différents bases de données disponibles pour recuperation des données

        Dim rep As New DirectoryInfo(MainForm.AppDirectory)
        Dim tab() As FileInfo = rep.GetFiles
        Dim i As FileInfo

        For Each i In tab
            If i.Extension = MainForm.DataFileExtension Then
                ' Mid drops the last four characters, which removes the extension only when
                ' DataFileExtension is four characters long including the dot.
                DatabaseListBox.Items.Add(Mid(i.Name, 1, (Len(i.Name)) - 4))
            End If
        Next

    End Sub

    Private Sub UseExistingCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UseExistingCheck.CheckedChanged
        If UseExistingCheck.Checked Then
            DatabaseListBox.Enabled = True
            AllDataRadio.Enabled = True
            OnlyCurrentRadio.Enabled = True
        Else
            DatabaseListBox.Enabled = False
            AllDataRadio.Enabled = False
            OnlyCurrentRadio.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Returns False if any character is one of \ / * ? " &lt; &gt; : or | (code 124). The loop
    ''' does not stop at the first hit, and "a:b" gives False.
    ''' </summary>
    Private Function Verif(ByVal Message As String) As Boolean
        Dim CaractereTemp As String
        Verif = True
        For i As Integer = 1 To Len(Message)
            CaractereTemp = Mid(Message, i, 1)
            If CaractereTemp = "\" Or CaractereTemp = "/" Or CaractereTemp = "*" Or CaractereTemp = "?" Or CaractereTemp = """" Or CaractereTemp = "<" Or CaractereTemp = ">" Or CaractereTemp = ":" Or Asc(CaractereTemp) = 124 Then
                Verif = False
            End If
        Next
    End Function

    ' effectue la lecture proprement dire, en fonction de la convertion des datas
    Private Function LectureDansFichier(ByVal FichierData As String, ByVal fTout As Boolean, ByVal fCategories As Boolean, ByVal fUnites As Boolean, ByVal fMagasins As Boolean) As Boolean

        ' Starting again from one placeholder column and empty collections keeps a second OK press
        ' from stacking records. A read that fails midway still leaves whatever was parsed before
        ' the error.
        ReDim Placements(2, 0)
        UtilityHelpers.ClearCollection(ArticleItems)
        UtilityHelpers.ClearCollection(CategoryItems)
        UtilityHelpers.ClearCollection(UnitItems)
        UtilityHelpers.ClearCollection(ShopItems)

        Dim MaLigne As String
        Dim MonTexte As StreamReader = Nothing
        Dim tValues() As String
        Dim UpTab As Integer
        Dim MagasinT As Note
        Dim ArticleT As Product
        Dim ArticleNT As Product
        Dim CatT As NamedColorStyle
        Dim UT As DefaultColorStyle
        Dim S As String


        Try
            MonTexte = New StreamReader(FichierData, System.Text.Encoding.UTF8)
            Do
                MaLigne = MonTexte.ReadLine
                If Not MaLigne Is Nothing Then
                    ' Field 0 is the record type letter. There is no quoting, so a semicolon
                    ' inside a name would shift every later field.
                    tValues = Split(MaLigne, ";")
                    Select Case tValues(0)
                        Case "T"
                            If fMagasins = True Then
                                ' Right after the reset UBound is 0, so the first T line lands in
                                ' column 1 and the second in column 2. Val turns non-numeric text
                                ' into 0.
                                UpTab = UBound(Placements, 2) + 1
                                ReDim Preserve Placements(2, UpTab)
                                Placements(0, UpTab) = CInt(Val(tValues(1)))
                                Placements(1, UpTab) = CInt(Val(tValues(2)))
                                Placements(2, UpTab) = CInt(Val(tValues(3)))
                            End If
                        Case "M"
                            If fMagasins = True Then
                                MagasinT = New Note
                                MagasinT.Text = tValues(1)
                                ' Unlike Val, CInt throws on non-numeric text. That, a missing
                                ' field or a duplicate key in Collection.Add ends the whole read
                                ' through the Catch.
                                MagasinT.Number = CInt(tValues(2))
                                ShopItems.Add(MagasinT, MagasinT.Text)
                            End If
                        Case "A"
                            If fTout = True Then
                                ' With ShopCode "S" the A line carries a price at index 3. For any
                                ' other code there is no price, and category and discount sit at 3
                                ' and 4.
                                If ShopCode = "S" Then
                                    ArticleT = New Product
                                    ArticleT.Name = tValues(1)
                                    ArticleT.Unit = tValues(2)
                                    ArticleT.Price = CSng(UtilityHelpers.ParseDecimal(tValues(3)))
                                    ArticleT.Category = tValues(4)
                                    ArticleT.Discount = CSng(UtilityHelpers.ParseDecimal(tValues(5)))
                                    ArticleItems.Add(ArticleT, ArticleT.Name)
                                Else
                                    ArticleNT = New Product
                                    ArticleNT.Name = tValues(1)
                                    ArticleNT.Unit = tValues(2)
                                    ArticleNT.Category = tValues(3)
                                    ArticleNT.Discount = CSng(UtilityHelpers.ParseDecimal(tValues(4)))
                                    ArticleItems.Add(ArticleNT, ArticleNT.Name)
                                End If
                            End If
                        Case "C"
                            If fCategories = True Then
                                CatT = New NamedColorStyle
                                ' Code comes from field 0, so it is always "C" here, just as it is
                                ' always "U" for units below.
                                CatT.Code = tValues(0)
                                CatT.Label = tValues(1)
                                CatT.Number = CInt(tValues(2))
                                CatT.Red = CInt(Val(tValues(3)))
                                CatT.Green = CInt(Val(tValues(4)))
                                CatT.Blue = CInt(Val(tValues(5)))
                                CategoryItems.Add(CatT, CatT.Label)
                            End If

                        Case "U"
                            If fUnites = True Then
                                UT = New DefaultColorStyle
                                UT.Code = tValues(0)
                                UT.Label = tValues(1)
                                UnitItems.Add(UT, UT.Label)
                            End If

                        ' Any other type letter is ignored, as is a blank line, since splitting an
                        ' empty line yields a single empty field.
                        Case Else
                    End Select
                End If

            Loop Until MaLigne Is Nothing
            MonTexte.Close()
            Return True
        Catch ex As Exception
            ' Closing here releases the source file before the error message is shown; returning
            ' False keeps OK_Click from writing.
            If Not MonTexte Is Nothing Then MonTexte.Close()
            S = GetLocalizedText("ErreurFichData")
            UtilityHelpers.ShowMessage(S)
            Return False
        End Try
    End Function

    Private Sub EcrireDansFichier(ByVal FichierData As Object)
        Dim MaLigne As String
        Dim MonTexte As StreamWriter
        ' False overwrites any existing file. StreamWriter's default UTF-8 output is readable by
        ' the UTF-8 reader used in LectureDansFichier.
        MonTexte = New StreamWriter(CStr(FichierData), False)
        Dim UpTab As Integer

        ' On ecrit les données dans le fichier
        For UpTab = 0 To UBound(Placements, 2)
            ' A column whose first value is zero is skipped, which drops placeholder column 0 and
            ' also any T record whose first number was 0 or non-numeric.
            If Placements(0, UpTab) <> 0 Then
                MaLigne = "T;" & Placements(0, UpTab)
                MaLigne = MaLigne & ";" & Placements(1, UpTab)
                MaLigne = MaLigne & ";" & Placements(2, UpTab)
                MonTexte.WriteLine(MaLigne)
            End If
        Next
        For Each CurrentShop In ShopItems
            MaLigne = "M;" & CurrentShop.Text
            MaLigne = MaLigne & ";" & CurrentShop.Number
            MonTexte.WriteLine(MaLigne)
        Next
        ' Only the label is written; on reading, the unit's code is restored from the "U" type
        ' letter.
        For Each CurrentUnit In UnitItems
            MaLigne = "U;" & CurrentUnit.Label
            MonTexte.WriteLine(MaLigne)
        Next

        For Each CurrentCategory In CategoryItems
            ' Field order label, number, red, green, blue matches the indices 1 to 5 that
            ' LectureDansFichier reads.
            MaLigne = "C;" & CurrentCategory.Label
            MaLigne = MaLigne & ";" & CurrentCategory.Number
            MaLigne = MaLigne & ";" & CurrentCategory.Red
            MaLigne = MaLigne & ";" & CurrentCategory.Green
            MaLigne = MaLigne & ";" & CurrentCategory.Blue
            MonTexte.WriteLine(MaLigne)
        Next

        ' Both layouts mirror the ones LectureDansFichier parses. Price and discount go through
        ' NormalizeDecimalSeparator here and are read back through ParseDecimal.
        For Each CurrentArticle In ArticleItems
            If ShopCode = "S" Then
                MaLigne = "A;" & CurrentArticle.Name
                MaLigne = MaLigne & ";" & CurrentArticle.Unit
                MaLigne = MaLigne & ";" & UtilityHelpers.NormalizeDecimalSeparator(CStr(CurrentArticle.Price))
                MaLigne = MaLigne & ";" & CurrentArticle.Category
                MaLigne = MaLigne & ";" & UtilityHelpers.NormalizeDecimalSeparator(CStr(CurrentArticle.Discount))
            Else
                MaLigne = "A;" & CurrentArticle.Name
                MaLigne = MaLigne & ";" & CurrentArticle.Unit
                MaLigne = MaLigne & ";" & CurrentArticle.Category
                MaLigne = MaLigne & ";" & UtilityHelpers.NormalizeDecimalSeparator(CStr(CurrentArticle.Discount))
            End If
            MonTexte.WriteLine(MaLigne)
        Next
        ' Closing flushes the buffered lines to disk; without it the new file could be left short
        ' or empty.
        MonTexte.Close()

    End Sub

End Class
