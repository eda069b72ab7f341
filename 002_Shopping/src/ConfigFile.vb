' Loads and saves application settings as a flat XML file, copying each value between the file and
' fields on MainForm. Save writes a Configuration root holding one cfg element per setting, with a
' Key attribute followed by a Value attribute. Load walks every element and relies on that same
' attribute order: it matches the first attribute against the known keys and takes the second as
' the value, skipping keys it does not recognise. After a full read, Load also derives
' MainForm.DatabasePath.
Imports System.Resources
Imports System.Windows.Forms
Module ConfigFile
    Public Sub Load(ByVal cf As String)
        Dim dX As System.Xml.XmlTextReader = Nothing
        Dim oValue As String
        dX = New System.Xml.XmlTextReader(cf)
        Try
            While dX.Read()
                If dX.NodeType = Xml.XmlNodeType.Element And dX.HasAttributes Then
                    ' Attributes are read by position, not by name, so Value written before Key
                    ' would not match. The attribute-less Configuration root is filtered out
                    ' above. A matching element with no second attribute makes dX(1) throw, which
                    ' lands in the Catch below.
                    Select Case dX(0)
                        Case "SyncPath"
                            MainForm.ImportDirectory = dX(1)
                        Case "SauvPath"
                            MainForm.DefaultDirectory = dX(1)
                        Case "Commencer"
                            MainForm.StartupAction = dX(1)
                        Case "Internet"
                            MainForm.ServerSyncEnabled = dX(1)
                        Case "DerListe"
                            MainForm.CurrentListPath = dX(1)
                        Case "Fichier"
                            MainForm.DatabaseFileName = dX(1)
                        Case "TypeListe"
                            MainForm.PendingName = dX(1)
                        Case "Nom"
                            ' Nom goes to LicenseKeyPart2 and Prenom to LicenseKeyPart1; Save
                            ' writes the same pairing, so a save and load round trip keeps each
                            ' part in place.
                            MainForm.LicenseKeyPart2 = dX(1)
                        Case "Prenom"
                            MainForm.LicenseKeyPart1 = dX(1)
                        Case "Instal"
                            MainForm.InstallId = dX(1)
                        Case "PW"
                            MainForm.LicenseKey = dX(1)
                    End Select
                End If
            End While
            ' Plain concatenation with no separator added, so DatabaseFileName starts with one, e.g.
            ' "C:\App" + "\Maison.bsh" gives "C:\App\Maison.bsh".
            MainForm.DatabasePath = MainForm.AppDirectory + MainForm.DatabaseFileName

        Catch e As System.Exception
            ' A read failure, such as a missing or malformed file, ends up here. Settings read
            ' before the failure stay applied, and DatabasePath is not rebuilt.
            oValue = "Le fichier '*.cfg' doit se trouver "
            oValue = oValue + "dans le répertoire de l'application."
            oValue = oValue + vbCrLf
            oValue = oValue + "Un nouveau fichier de configuration sera créé "
            oValue = oValue + "quand vous aurez défini les répertoires par défaut (Préférences)."
            MsgBox(oValue, MsgBoxStyle.Critical)
        Finally
            ' The reader is closed on both paths, releasing the file even after an error.
            If Not dX Is Nothing Then
                dX.Close()
            End If
        End Try
    End Sub
    Public Sub Save(ByVal cf As String)
        ' A failed save closes the file and shows the error.
        Dim dX As System.Xml.XmlTextWriter = Nothing
        Try
            ' A Nothing encoding makes the writer use UTF-8 and leave the encoding out of the XML
            ' declaration; an existing file at cf is overwritten.
            dX = New System.Xml.XmlTextWriter(cf, Nothing)
            dX.Formatting = Xml.Formatting.Indented
            dX.WriteStartDocument(False)
            dX.WriteComment("Fichier de configuration")
            dX.WriteStartElement("Configuration")
            dX.WriteStartElement("cfg")
            dX.WriteAttributeString("Key", "SyncPath")
            dX.WriteAttributeString("Value", MainForm.ImportDirectory)
            dX.WriteEndElement()
            dX.WriteStartElement("cfg")
            dX.WriteAttributeString("Key", "SauvPath")
            dX.WriteAttributeString("Value", MainForm.DefaultDirectory)
            dX.WriteEndElement()
            dX.WriteStartElement("cfg")
            dX.WriteAttributeString("Key", "Commencer")
            dX.WriteAttributeString("Value", MainForm.StartupAction)
            dX.WriteEndElement()
            dX.WriteStartElement("cfg")
            dX.WriteAttributeString("Key", "Internet")
            dX.WriteAttributeString("Value", MainForm.ServerSyncEnabled)
            dX.WriteEndElement()

            dX.WriteStartElement("cfg")
            dX.WriteAttributeString("Key", "DerListe")
            dX.WriteAttributeString("Value", MainForm.CurrentListPath)
            dX.WriteEndElement()

            dX.WriteStartElement("cfg")
            dX.WriteAttributeString("Key", "Fichier")
            dX.WriteAttributeString("Value", MainForm.DatabaseFileName)
            dX.WriteEndElement()

            dX.WriteStartElement("cfg")
            dX.WriteAttributeString("Key", "TypeListe")
            dX.WriteAttributeString("Value", MainForm.PendingName)
            dX.WriteEndElement()
            dX.WriteStartElement("cfg")
            dX.WriteAttributeString("Key", "Nom")
            dX.WriteAttributeString("Value", MainForm.LicenseKeyPart2)
            dX.WriteEndElement()

            dX.WriteStartElement("cfg")
            dX.WriteAttributeString("Key", "Prenom")
            dX.WriteAttributeString("Value", MainForm.LicenseKeyPart1)
            dX.WriteEndElement()

            dX.WriteStartElement("cfg")
            dX.WriteAttributeString("Key", "Instal")
            dX.WriteAttributeString("Value", MainForm.InstallId)
            dX.WriteEndElement()

            dX.WriteStartElement("cfg")
            dX.WriteAttributeString("Key", "PW")
            dX.WriteAttributeString("Value", MainForm.LicenseKey)
            dX.WriteEndElement()

            ' Closes the Configuration root; every cfg element above is written with Key first so
            ' Load can read it by position.
            dX.WriteEndElement()
            dX.Flush()
            dX.Close()
        Catch e As System.Exception
            ' If the constructor itself threw, dX is still Nothing and only the message is shown.
            If Not dX Is Nothing Then dX.Close()
            MsgBox(e.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

End Module
