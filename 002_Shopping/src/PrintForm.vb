Imports System.Drawing.Printing

Partial Public Class PrintForm

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        StoreRadio.Text = GetLocalizedText("CategMag")
        AlphaRadio.Text = GetLocalizedText("CategAlpha")
        CancelPanel.Text = GetLocalizedText("Annuler")
        OkPanel.Text = GetLocalizedText("OK")
        Me.Text = GetLocalizedText("Impression")
    End Sub

    'Ajouter le membre qui contiendra la liste des magasins
    Public _storeItems As New Collection
    'Ajouter le membre qui contiendra la liste des catégories
    Public _categoryItems As New Collection
    'Ce tableau sert à stocker la config des catégories pour chaque magasin
    Public _placementGrid(,) As Integer = New Integer(2, 0) {}
    Public _articleRows(,) As String = New String(6, 0) {}
    Public _sortedRows(,) As String = New String(6, 0) {}

    Dim CS_pen As New Pen(Color.Blue, 1.0F) 'Define a pen for line drawing.
    Dim fontbold As New Font("Verdana", 8, FontStyle.Italic)
    Dim fontcat As New Font("Verdana", 9, FontStyle.Regular)
    Dim fontmag As New Font("Verdana", 10, FontStyle.Bold)

    Dim printPageHeight As Single
    Dim printPageWidth As Single
    Dim margint As Single
    Dim marginr As Single
    Dim chsheight As Single
    Dim chswidth As Single

    Private colonnedimension As Rectangle = New Rectangle() 'espace reservé pour l'impression des art
    Private colonnewidth As Single
    Private colonnex As Single
    Private linesheight As Integer
    Private lineswidth As Integer
    Private linesperpage As Integer
    Private colonncount As Integer
    Private topdimension As Integer
    Private magencours As String
    Private liness As Integer = 0 'Pour pointer sur la ligne à imprimer
    Private PageFinie As Boolean
    Private flagfincolonne As Boolean = True
    Public _currentCategory As String
    Public _totalAmount As Single
    Private CptArtImpr As Integer = 0         '´pour savoir le nbre d'art déjà rangés
    Public _pageNumber As Integer 'numero de la page actuelle
    Public _isContinuation As Boolean = False
    Public _continuationMarker As String

    Private Sub PrintForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Must run before any printing, since it fills _articleRows and the store list.
        lbAfficheMagPrint()
        PreviewDialog.Icon = Me.Icon

        ' With ShopCode "C" the choice is skipped: the list prints alphabetically at once and the
        ' form closes during Load.
        If (ShopCode = "C") Then
            AlphaRadio.Checked = True
            PrintDoc() 'imprimer la version alpha
            Me.Close()
            Exit Sub
        End If
    End Sub

    Private Sub CancelPanel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelPanel.Click
        MainForm.PendingListPath = 2
        Me.Close()

    End Sub

    Private Sub OkPanel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkPanel.Click
        'il faut sélectionner un magasin
        If (StoreRadio.Checked = True) And (StoreList.SelectedItems.Count <> 1) Then
            Dim ErrorMessageSelectMag As String = GetLocalizedText("SelectMag")

            UtilityHelpers.ShowMessage(ErrorMessageSelectMag)
            Exit Sub
        End If

        If StoreRadio.Checked = True Then
            '´pour ranger les articles par ordre de magasin
            ligneMagasin()
        End If

        PrintDoc()
        Me.Close()
    End Sub

    Private Sub PrintDoc()
        PreviewDialog.Document = Document

        'paysage 
        Document.DefaultPageSettings.Landscape = True
        PreviewDialog.WindowState = FormWindowState.Maximized
        PreviewDialog.ShowDialog()
    End Sub

    Private Sub lbAfficheMagPrint()
        'init
        StoreList.Items.Clear()
        Dim ligne As String
        Dim MyTab() As String
        Dim Liires As IO.StreamReader = Nothing

        'lecture fichier
        Try
            Liires = New IO.StreamReader(MainForm.DatabasePath, System.Text.Encoding.UTF8)
            Do
                ligne = Liires.ReadLine
                If ligne Is Nothing Then
                    Exit Do
                Else
                    MyTab = Split(ligne, ";")

                    'Charger le tableau des config
                    Select Case MyTab(0)
                        Case "T"
                            ' Row 0 of _placementGrid stays all zeros, so the first "T" line lands at
                            ' index 1.
                            Dim x As Integer = UBound(_placementGrid, 2) + 1

                            ReDim Preserve _placementGrid(2, x)
                            ' Val gives 0 for text that is not a number, so a malformed field
                            ' becomes 0 instead of failing.
                            _placementGrid(0, x) = Val(MyTab(1))
                            _placementGrid(1, x) = Val(MyTab(2))
                            _placementGrid(2, x) = Val(MyTab(3))


                        Case "M"
                            Dim listemagasins As New Note
                            listemagasins.Text = MyTab(1)
                            listemagasins.Number = MyTab(2)
                            'Ajouter la ligne au membre _storeItems
                            _storeItems.Add(listemagasins, listemagasins.Text)
                            StoreList.Items.Add(MyTab(1))

                        Case "C"
                            Dim listecategorie As New NamedColorStyle
                            listecategorie.Code = MyTab(0)
                            listecategorie.Label = MyTab(1)


                            listecategorie.Number = MyTab(2)
                            listecategorie.Red = Val(MyTab(3))
                            listecategorie.Green = Val(MyTab(4))
                            listecategorie.Blue = Val(MyTab(5))

                            'Ajouter la ligne au membre _categoryItems
                            _categoryItems.Add(listecategorie, listecategorie.Label)

                    End Select

                End If
            Loop Until ligne Is Nothing
            Liires.Close()
            'cocher le premier de la liste
            If StoreList.Items.Count > 0 Then StoreList.SetSelected(0, True)
        Catch

            'Si erreur lecture
            Dim ErrorMessageReadData As String = GetLocalizedText("ErreurFichData")

            ' Any read error, including a line with too few fields, shows the message and then
            ' closes this dialog.
            If Not Liires Is Nothing Then Liires.Close()
            UtilityHelpers.ShowMessage(ErrorMessageReadData)
            Me.Close()
            Exit Sub
        End Try

        'tri croissant des articles
        Dim x1 As New ListViewColumnComparer(SortOrder.Ascending)
        Dim s As Integer
        Dim z As ListViewItem
        With MainForm.ActiveListWindow
            ' The comparer is left on the main window's list, so that list stays sorted after this
            ' dialog closes.
            .ItemsListView.ListViewItemSorter = x1
            .ItemsListView.Sort()

            For s = 0 To .ItemsListView.Items.Count - 1
                ' The array is kept one row longer than the list, so UBound(_articleRows, 2)
                ' equals the item count and the last row stays empty. Loops stop at UBound - 1,
                ' printing stops when liness reaches UBound, and the header shows UBound as the
                ' article count.
                ReDim Preserve _articleRows(6, s + 1)
                z = .ItemsListView.Items(s)
                ' Column 0 holds the category and column 1 the item name; ligneMagasin later fills
                ' column 5 with the category Number and column 6 with the store rank.
                _articleRows(0, s) = z.SubItems(1).Text
                _articleRows(1, s) = z.Text
                _articleRows(2, s) = z.SubItems(2).Text
                _articleRows(3, s) = z.SubItems(3).Text
                If ShopCode = "S" Then
                    _articleRows(4, s) = z.SubItems(4).Text
                    'calculer le total de la valeur
                    _totalAmount = _totalAmount + (CDbl(_articleRows(2, s)) * CDbl(_articleRows(4, s)))
                End If

                z = Nothing
            Next
        End With

    End Sub

    Private Sub ligneMagasin()
        Dim Listcat As New Note         '´pour retrouver l'index du magasin sélectionné
        'la fonction preserve permet de conserver les anciennes valeurs
        ReDim Preserve _sortedRows(6, UBound(_articleRows, 2))
        Dim IndexMag As Integer '´pour savoir l'index du magasin
        Dim NArtMag As Integer
        Dim NCatArtCompt As Integer

        For Each Listcat In _storeItems
            If (Listcat.Text) = (StoreList.SelectedItem) Then
                ' The store is found by its displayed name; if none matches, IndexMag stays 0.
                IndexMag = Listcat.Number
            End If
        Next

        Dim listtabarr As New NamedColorStyle
        '´pour chaque article retrouver sa categorie
        For NArtMag = 0 To (UBound(_articleRows, 2) - 1)
            For Each listtabarr In _categoryItems
                If (listtabarr.Label) = (_articleRows(0, NArtMag)) Then
                    _articleRows(5, NArtMag) = CStr(listtabarr.Number)
                End If
            Next
            '´pour connaitre le rang de la categorie dans le magasin
            For NCatArtCompt = 0 To UBound(_placementGrid, 2)
                ' A "T" line holds store number, category Number and rank; "T;2;5;3" puts the
                ' category whose Number is 5 in third place for the store whose Number is 2.
                If _placementGrid(0, NCatArtCompt) = IndexMag And _placementGrid(1, NCatArtCompt) = CDbl(_articleRows(5, NArtMag)) Then
                    _articleRows(6, NArtMag) = _placementGrid(2, NCatArtCompt)

                End If
            Next
        Next


        Dim c As Integer
        Dim MaxConfigCatByMag As Integer
        'Rechercher le nbre Max de categories
        For c = 0 To UBound(_placementGrid, 2)
            If _placementGrid(0, c) = IndexMag Then
                If _placementGrid(2, c) > MaxConfigCatByMag Then MaxConfigCatByMag = _placementGrid(2, c)
            End If
        Next

        Dim p As Integer
        Dim u As Integer
        'balayer le tableau via la config cat par mag
        For p = 1 To MaxConfigCatByMag

            For u = 0 To UBound(_articleRows, 2) - 1
                If Val(_articleRows(6, u)) = p Then
                    Dim x As Integer
                    For x = 0 To 6

                        _sortedRows(x, CptArtImpr) = _articleRows(x, u)

                    Next

                    ' Marking the row "0" keeps it from being taken again, since p is never 0.
                    _articleRows(6, u) = "0"
                    CptArtImpr = CptArtImpr + 1
                End If

            Next
        Next

        Dim r As Integer
        'Parcourir la liste et traiter les articles restants
        For r = 0 To UBound(_articleRows, 2) - 1
            If _articleRows(6, r) <> "0" Then
                MaxConfigCatByMag = MaxConfigCatByMag + 1
                Dim x As Integer
                For x = 0 To 6
                    _sortedRows(x, CptArtImpr) = _articleRows(x, r)
                Next
                CptArtImpr = CptArtImpr + 1
                'Mettre à jour la colonne pour ne pas le traiter une deuxiemme fois
                _articleRows(6, r) = "0"
            End If
        Next

        Dim z As Integer
        Dim y As Integer
        For y = 0 To UBound(_articleRows, 2)
            For z = 0 To 6
                _articleRows(z, y) = _sortedRows(z, y)
            Next
        Next
    End Sub

    Private Sub StoreRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StoreRadio.CheckedChanged
        If StoreRadio.Checked Then
            'activer la liste
            StoreList.Enabled = True
        End If
    End Sub

    Private Sub AlphaRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlphaRadio.CheckedChanged
        If AlphaRadio.Checked Then
            'désactiver la liste
            StoreList.Enabled = False
        End If
    End Sub


    Private Sub Document_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Document.BeginPrint
        'Initialiser le compteur des pages
        _pageNumber = 0

        'init de l'imprimante
        Document.PrinterSettings.Copies = 1

        'init de dessin de page
        CS_pen.Dispose()
        CS_pen = New Pen(Color.Blue, 1.0F) 'Define a pen for line drawing.
        ' A new run starts without a current category, so page one has its first title.
        _currentCategory = ""

        ' PaperSize is reported in portrait, in hundredths of an inch, even though Landscape is
        ' set, so "height" here is the long horizontal side. For Letter (1100 x 850), chsheight =
        ' 1100 - 120 = 980 wide, chswidth = 850 - 60 = 790 tall, and each column is 490.
        printPageHeight = Document.DefaultPageSettings.PaperSize.Height
        printPageWidth = Document.DefaultPageSettings.PaperSize.Width

        margint = 60
        marginr = 30

        chsheight = printPageHeight - (margint * 2)
        chswidth = printPageWidth - (marginr * 2)
        ' Arguments are x, y, width, height, so the frame's Height is chswidth and its Top is
        ' marginr (30).
        colonnedimension = New Rectangle(margint, marginr, chsheight, chswidth)

        colonnewidth = chsheight / 2  '´pour mettre deux colonnes
        colonnex = margint + 10
        linesheight = fontcat.Height
        lineswidth = colonnewidth - 20
        linesperpage = Int(colonnedimension.Height / linesheight)

        colonncount = 1 'on commence avec la premiere colonne
        topdimension = colonnedimension.Top
    End Sub

    Private Sub Document_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles Document.PrintPage
        ' _pageNumber is reset in BeginPrint, so the preview and the printout both number from 1.
        _pageNumber = _pageNumber + 1 'Pour incrémenter le compteur des pages

        ' Every page after the first forces the category title to be repeated at its top; the flag
        ' is cleared once that title is drawn.
        If _pageNumber > 1 Then _isContinuation = True

        'Dessiner l'entete
        DrawHeader(e)
        PageFinie = False

        While Not PageFinie
            'Si c'est la fin du tableau sortir de la boucle while
            If liness = UBound(_articleRows, 2) Then
                e.HasMorePages = False
                'intitialiser la variable avant de sortir
                liness = 0
                Exit While
            Else
                'Exécuter la commande Event printpage
                e.HasMorePages = True
            End If

            ' When this sets PageFinie the loop exits with HasMorePages still True, so the next
            ' page resumes at the following row, or at this one when its title did not fit.
            DessinerLigneBody(liness, e)

            'incrémenter la variable pr pointer à la ligne suivante
            liness = liness + 1
        End While

    End Sub

    Public Sub DrawHeader(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        'trace le cadre
        e.Graphics.DrawRectangle(CS_pen, margint, marginr, chsheight, chswidth)
        'separation entre les deux colonnes
        e.Graphics.DrawLine(CS_pen, margint + colonnewidth, marginr, margint + colonnewidth, marginr + chswidth)
        'imprimera la première colonne dans cette position
        topdimension = colonnedimension.Top

        'Logo en haut

        Dim img As Image = LogoPictureBox.BackgroundImage
        e.Graphics.DrawImage(img, margint, topdimension, 190, 25)

        'rectangle de numeropage
        Dim rectpage As New RectangleF(margint, topdimension, colonnewidth, 25)
        ' Page number, date and total are aligned inside the left column's width, so right-aligned
        ' text ends at the column divider, not the page edge.
        Dim stf2 As Drawing.StringFormat = New Drawing.StringFormat(StringFormatFlags.NoWrap)
        stf2.Alignment = StringAlignment.Far
        'Writeline Page a droite
        e.Graphics.DrawString("Page " & _pageNumber.ToString(), fontcat, Brushes.Blue, rectpage, stf2)

        'Pour afficher la date à gauche
        topdimension = topdimension + 25
        'RectangleF(x,y, width, heigh)
        Dim Rectdate As New RectangleF(margint, topdimension, colonnewidth, 20)
        Dim vlDate As String
        If (ShopCode = "S") Then
            vlDate = GetLocalizedText("ListeImprimeeLe") & " "
        Else
            vlDate = GetLocalizedText("ChecklistImprimeeLe") & " "
        End If

        vlDate = vlDate & Format(Now, "Long Date") & " " & GetLocalizedText("A") & " " & Format(Now, "Long Time")
        stf2.Alignment = StringAlignment.Near
        e.Graphics.DrawString(vlDate, fontcat, Brushes.Black, Rectdate, stf2)

        'Pour afficher le montant de la valeur total en cas de valo
        If (ShopCode = "S") Then
            stf2.Alignment = StringAlignment.Far
            e.Graphics.DrawString(_totalAmount.ToString("C"), fontcat, Brushes.Blue, Rectdate, stf2)
        End If

        'descendre la ligne (2 lignes plus bas)
        topdimension = topdimension + linesheight * 2
        Dim Rectmag As New RectangleF(margint, topdimension, colonnewidth, 20)

        'pour récupérer l'ordre du mag
        If (StoreRadio.Checked = True) Then
            Dim MagTri As String    '´pour savoir la valeur de magasin à trier
            MagTri = StoreList.SelectedItem

            'trace le magasin
            stf2.Alignment = StringAlignment.Near
            e.Graphics.DrawString(GetLocalizedText("Maga") & " : " & MagTri, fontmag, Brushes.Brown, Rectmag, stf2)

        End If
        'faire le titre de la liste
        Dim NomDeListe As String
        NomDeListe = MainForm.ActiveListWindow.Text
        Dim rectNomListe As String = GetLocalizedText("Liste_") & " : " & """" & NomDeListe & """" & " (" & UBound(_articleRows, 2).ToString & " " & GetLocalizedText("articles") & ")"
        stf2.Alignment = StringAlignment.Far
        e.Graphics.DrawString(rectNomListe, fontcat, Brushes.Brown, Rectmag, stf2)
        'descendre la ligne (2 lignes plus bas) 
        topdimension = topdimension + linesheight * 2

    End Sub

    Public Sub DrawCategoryHeader(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        'Dessiner la ligne de separation si on n'est pas en haut de la colonne
        If (topdimension <> colonnedimension.Top) Then e.Graphics.DrawLine(CS_pen, colonnex - 10, topdimension + linesheight - 8, colonnex - 10 + colonnewidth, topdimension + linesheight - 8)

        ' The title is drawn one line down, leaving room for the divider above it, and the whole
        ' title block takes three lines.
        e.Graphics.DrawString(_continuationMarker & _currentCategory, fontmag, Brushes.Blue, colonnex, topdimension + linesheight)

        topdimension = topdimension + linesheight * 3

    End Sub

    Private Sub DessinerLigneBody(ByVal ligne As Integer, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        If (_currentCategory <> _articleRows(0, ligne)) Or (_isContinuation) Then 'si la categorie est nouvelle ou suite sur une nouvelle page

            'si la ligne est de cette section
            If _currentCategory = _articleRows(0, ligne) Then
                ' A category carried over from the previous page gets the "> ... " prefix.
                _continuationMarker = "> ... "
            Else
                _continuationMarker = "> "
            End If

            'initialiser la variable actuel avec la valeur du ligne
            _currentCategory = _articleRows(0, ligne)


            ' A title needs three lines plus one item, so with fewer than four lines left it
            ' starts in the next column instead of at the bottom of this one.
            If topdimension >= colonnedimension.Top + colonnedimension.Height - (linesheight * 4) Then
                'Définir la position de la colonne suivante
                colonnex = colonnex + colonnewidth
                ' A third column means the page is full. With a 490 column x goes 70, then 560,
                ' then 1050 > 980, so the page ends and x returns to 70.
                If colonnex > colonnewidth * 2 Then
                    PageFinie = True
                    colonnex = margint + 10
                    ' This row starts the next page instead, with its title.
                    liness = liness - 1
                    _currentCategory = ""
                    Exit Sub
                End If

                topdimension = colonnedimension.Top

            End If
            'imprimer le nom de la cat
            DrawCategoryHeader(e)

            '´pour dire qu'on a déjà traité cette condition
            _isContinuation = False

        End If
        'Calculer le carré
        Dim hh As Integer = Int(linesheight * 0.8)
        'dessiner le carré
        e.Graphics.DrawRectangle(CS_pen, colonnex, topdimension + (linesheight - hh), hh, hh)

        'Tracer le nom de l'article en 1ere colonne
        e.Graphics.DrawString(_articleRows(1, ligne), fontcat, Brushes.Black, colonnex + linesheight * 1.5, topdimension)
        ' Quantity and unit sit at 60% of the column width and the price at 83%; with a 490 column
        ' that is 294 and about 407 past colonnex.
        e.Graphics.DrawString(_articleRows(2, ligne) & " " & _articleRows(3, ligne), fontcat, Brushes.Black, colonnex + colonnewidth * 0.6, topdimension)
        If (ShopCode = "S") Then
            e.Graphics.DrawString(" " & GetLocalizedText("A") & " " & _articleRows(4, ligne), fontcat, Brushes.Black, colonnex + colonnewidth * 0.83, topdimension)
        End If
        'Descendre le curseur top d'une ligne
        topdimension = topdimension + linesheight

        ' After an item the next column starts one line below the top, whereas a column opened for
        ' a title starts at the top.
        If topdimension >= colonnedimension.Top + colonnedimension.Height - linesheight Then
            'Definir la position de la colonne suivante
            colonnex = colonnex + colonnewidth

            If colonnex > colonnewidth * 2 Then
                PageFinie = True
                colonnex = margint + 10
            End If

            'retourner au debut de la prochaine colonne
            topdimension = colonnedimension.Top + linesheight
        End If

    End Sub
End Class
