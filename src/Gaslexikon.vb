' Implements a gas reference form that shows the properties of the gases stored in gase.xml in the
' program's startup folder, in the language chosen in the registry. On load it restores the saved
' window position, maps the stored culture to a file-name suffix and a child-node index, and fills
' the list with one entry per child of the root element. Each selection reloads the file and reads
' the chosen gas's values from fixed child positions. Only the fields that read successfully are
' shown, stacked from the top. Closing the form or pressing the back button saves the position to
' the registry and returns to Startmaske.
Imports System.Xml


Public Class Gaslexikon

    ''' <summary>
    ''' Hold the safety note and description text of the current selection; the selection handler
    ''' sets them and the two message-box handlers show them.
    ''' </summary>
    Public sicherheitshinweise As String
    Public beschreibung As String
    ''' <summary>
    ''' Document kept across selections; the selection handler reloads gase.xml into it and looks up
    ''' description and safety note elements by tag name.
    ''' </summary>
    Dim xml1 As New XmlDocument
    Dim xmlElement1 As XmlElement
    Dim sprache As String
    ''' <summary>
    ''' Child position of the gas name in the chosen language: 1 for German or unknown, 15 for GB,
    ''' 20 for FR. The next position holds a second name.
    ''' </summary>
    Dim Sprache_nr As Integer

    ''' <summary>
    ''' Order matters here: position and language must be set before the list is filled, because
    ''' filling it reads Sprache_nr.
    ''' </summary>
    Private Sub Gaslexikon_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim pfad As String
        Dim xmldoc As New XmlDocument
        Dim xmlelem As XmlElement

        start_festlegen()
        sprache = "DE"

        ' A missing key or value returns the Nothing default, which falls back to German with no
        ' suffix, the same as "DE" or any unknown culture.
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\LORLAVIO\igases\Sprache",
          "Culture", Nothing) Is Nothing Then
            sprache = ""
            Sprache_nr = 1
        Else
            sprache = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\LORLAVIO\igases\Sprache", "Culture", Nothing)
            Select Case sprache
                Case "GB"
                    sprache = "_UK"
                    Sprache_nr = 15
                Case "FR"
                    sprache = "_FR"
                    Sprache_nr = 20
                Case "DE"
                    sprache = ""
                    Sprache_nr = 1
                Case Else
                    sprache = ""
                    Sprache_nr = 1
            End Select
        End If

        pfad = Application.StartupPath
        Gasarten_ListBox.Visible = True
        pfad = pfad + "\gase.xml"

        xmldoc.Load(pfad)
        xmlelem = xmldoc.DocumentElement

        Gasarten_ListBox.Items.Clear()

        ' Each child of the root is one gas. For German the entry is the text under child 1,
        ' followed by the text of child 3 in parentheses. For GB, child 15 is used instead of
        ' child 1.
        For i = 0 To xmlelem.ChildNodes.Count - 1
            Gasarten_ListBox.Items.Add(xmlelem.ChildNodes(i).ChildNodes(Sprache_nr).ChildNodes(0).InnerText + " " +
                                       "(" + xmlelem.ChildNodes(i).ChildNodes(3).InnerText + ")")
        Next

        ' Raises SelectedIndexChanged, so the first gas's details are shown at once. This needs at
        ' least one gas element in the file.
        Gasarten_ListBox.SelectedIndex = 0

    End Sub

    Private Sub Gaslexikon_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Posmerken()
        Me.Hide()
        Startmaske.Show()

    End Sub

    ''' <summary>
    ''' Rereads gase.xml on every selection. List positions and gas elements stay aligned because
    ''' both come from the same root child order.
    ''' </summary>
    Private Sub Gasarten_ListBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gasarten_ListBox.SelectedIndexChanged

        Dim xmldoc As New XmlDocument
        Dim xmlelem As XmlElement
        Dim pfad As String
        Dim yspace As Integer
        Dim xpos As Integer = 300

        Dim xmlnode As XmlNodeList
        Gasarten_ListBox.Visible = True
        pfad = Application.StartupPath
        pfad = pfad + "\gase.xml"

        'pos Y Start Startposition für die Textboxen
        yspace = 70

        xmldoc.Load(pfad)
        xmlelem = xmldoc.DocumentElement

        ' Description and safety note stay hidden unless their reads below succeed.
        Beschreibung_Label.Visible = False
        Beschreibung_TextBox.Visible = False
        Sicherheitshinweise_Label.Visible = False
        Sicherheitshinweise_TextBox.Visible = False
        Gasart_Label.Visible = True

        Gasart_Label.Text = Gasarten_ListBox.SelectedItem

        ' Wnamen ausgeben
        Try
            ' Uses the child just after the name column, e.g. 2 for German or 16 for GB. Any
            ' failure reading the node is caught, and the field and its label are hidden.
            Wnamen_TextBox.Text = " " + xmlelem.ChildNodes(Gasarten_ListBox.SelectedIndex).ChildNodes(Sprache_nr + 1).ChildNodes(0).InnerText
            Wnamen_TextBox.Visible = True
            Wnamen_TextBox.Location = New Point(xpos, yspace)
            Wnamen_label.Visible = True
            Wnamen_label.Location = New Point(xpos, yspace - 16)
            yspace = yspace + 45
        Catch ex As Exception
            Wnamen_TextBox.Visible = False
            Wnamen_label.Visible = False
        End Try

        ' Dampfdruck
        Try  ' DP xml suchen
            ' The property blocks below read fixed child positions of the gas element: 9 vapour
            ' pressure, 7 molar mass, 8 density, 10 workplace limit, 11 ignition range, 12 and 14
            ' as shown. Each appends its unit.
            Dampfdruck.Text = " " + xmlelem.ChildNodes(Gasarten_ListBox.SelectedIndex).ChildNodes(9).ChildNodes(0).InnerText + " bar abs."
            Dampfdruck.Visible = True
            Dampfdruck.Location = New Point(xpos, yspace)
            Dampfdruck_Label.Visible = True
            Dampfdruck_Label.Location = New Point(xpos, yspace - 16)
            yspace = yspace + 45
        Catch ex As Exception
            Dampfdruck.Visible = False
            Dampfdruck_Label.Visible = False
        End Try


        ' Molmasse   MOL
        Try                                                                          ' ben_MOLMASSE xml suchen
            Molmasse_TextBox.Text = " " + xmlelem.ChildNodes(Gasarten_ListBox.SelectedIndex).ChildNodes(7).ChildNodes(0).InnerText + " g/mol"
            Molmasse_TextBox.Visible = True
            Molmasse_TextBox.Location = New Point(xpos, yspace)
            Molmasse_Label.Visible = True
            Molmasse_Label.Location = New Point(xpos, yspace - 16)
            yspace = yspace + 45
        Catch ex As Exception
            Molmasse_TextBox.Visible = False
            Molmasse_Label.Visible = False
        End Try

        ' Dichte
        Try  ' DG xml suchen
            Dichte_TextBox.Text = " " + xmlelem.ChildNodes(Gasarten_ListBox.SelectedIndex).ChildNodes(8).ChildNodes(0).InnerText + " kg/m3"
            Dichte_TextBox.Visible = True
            Dichte_TextBox.Location = New Point(xpos, yspace)
            Dichte_Label.Visible = True
            Dichte_Label.Location = New Point(xpos, yspace - 16)
            yspace = yspace + 45
        Catch ex As Exception
            Dichte_TextBox.Visible = False
            Dichte_Label.Visible = False
        End Try

        ' Arbeitsplatzkonzentration
        Try ' Arbeitsplatzkonzentration
            Arbeitsplatzkonzentration_TextBox.Text = " " + xmlelem.ChildNodes(Gasarten_ListBox.SelectedIndex).ChildNodes(10).ChildNodes(0).InnerText + " ppm"
            Arbeitsplatzkonzentration_TextBox.Visible = True
            Arbeitsplatzkonzentration_TextBox.Location = New Point(xpos, yspace)
            Arbeitsplatzkonzentration_label.Visible = True
            Arbeitsplatzkonzentration_label.Location = New Point(xpos, yspace - 16)
            yspace = yspace + 45
        Catch ex As Exception
            Arbeitsplatzkonzentration_TextBox.Visible = False
            Arbeitsplatzkonzentration_label.Visible = False
        End Try

        ' Zündbereich
        Try
            Zündbereich.Text = " " + xmlelem.ChildNodes(Gasarten_ListBox.SelectedIndex).ChildNodes(11).ChildNodes(0).InnerText + " Vol.-%"
            Zündbereich.Visible = True
            Zündbereich.Location = New Point(xpos, yspace)
            Zündbereich_Label.Visible = True
            Zündbereich_Label.Location = New Point(xpos, yspace - 16)
            yspace = yspace + 45
        Catch ex As Exception
            Zündbereich.Visible = False
            Zündbereich_Label.Visible = False
        End Try

        ' oheizwert
        Try
            Oheizwert_TextBox.Text = " " + xmlelem.ChildNodes(Gasarten_ListBox.SelectedIndex).ChildNodes(12).ChildNodes(0).InnerText + " MJ/Nm3"
            Oheizwert_TextBox.Visible = True
            Oheizwert_TextBox.Location = New Point(xpos, yspace)
            Oheizwert_Label.Visible = True
            Oheizwert_Label.Location = New Point(xpos, yspace - 16)
            yspace = yspace + 45
        Catch ex As Exception
            Oheizwert_TextBox.Visible = False
            Oheizwert_Label.Visible = False
        End Try

        ' uheizwert
        Try
            UHeizwert_TextBox.Text = " " + xmlelem.ChildNodes(Gasarten_ListBox.SelectedIndex).ChildNodes(13).ChildNodes(0).InnerText + " MJ/Nm3"
            UHeizwert_TextBox.Visible = True
            UHeizwert_TextBox.Location = New Point(xpos, yspace)
            UHeizwert_Label.Visible = True
            UHeizwert_Label.Location = New Point(xpos, yspace - 16)
            yspace = yspace + 45
        Catch ex As Exception
            UHeizwert_TextBox.Visible = False
            UHeizwert_Label.Visible = False
        End Try

        ' Waermeleit
        Try
            Waermeleit_TextBox.Text = " " + xmlelem.ChildNodes(Gasarten_ListBox.SelectedIndex).ChildNodes(14).ChildNodes(0).InnerText + " K*m"
            Waermeleit_TextBox.Visible = True
            Waermeleit_TextBox.Location = New Point(xpos, yspace)
            Waermeleit_Label.Visible = True
            Waermeleit_Label.Location = New Point(xpos, yspace - 16)
            yspace = yspace + 45
        Catch ex As Exception
            Waermeleit_TextBox.Visible = False
            Waermeleit_Label.Visible = False
        End Try

        'beschreibung (Gase.xml)
        Try
            ' Matched by position: the n-th element named Description plus the language suffix,
            ' e.g. Description_FR, is taken for the n-th list entry. Any exception leaves the
            ' description hidden.
            Dim descriptions = xml1.GetElementsByTagName("Description" + sprache)
            xml1.Load(pfad)
            ' Gasberater.strtext is overwritten with the file's base URI plus a carriage return on
            ' every selection.
            Gasberater.strtext = (xml1.DocumentElement.BaseURI) + vbCr
            xmlElement1 = xml1.DocumentElement
            beschreibung = descriptions(Gasarten_ListBox.SelectedIndex).InnerXml

            Beschreibung_Label.Visible = True
            Beschreibung_TextBox.Visible = True

            Beschreibung_TextBox.Text = beschreibung

        Catch ex As Exception
        End Try

        'sicherheitshinweise (Gase.xml)
        xmlnode = xml1.GetElementsByTagName("Safety_Note" + sprache)
        ' Safety notes follow the same positional match as descriptions, using Safety_Note plus
        ' the language suffix. On failure the box stays hidden.
        Try

            xml1.Load(pfad)
            Gasberater.strtext = (xml1.DocumentElement.BaseURI) + vbCr
            xmlElement1 = xml1.DocumentElement
            sicherheitshinweise = xmlnode(Gasarten_ListBox.SelectedIndex).InnerXml

            Sicherheitshinweise_Label.Visible = True
            Sicherheitshinweise_TextBox.Visible = True

            Sicherheitshinweise_TextBox.Text = sicherheitshinweise

        Catch ex As Exception
        End Try


    End Sub

    ''' <summary>
    ''' Shows the safety note of the last selection, or nothing if none was read.
    ''' </summary>
    Private Sub Sicherheitshinweise_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox(sicherheitshinweise)
    End Sub

    Private Sub Zündbereich_Label_Click(sender As Object, e As EventArgs) Handles Zündbereich_Label.Click

    End Sub

    Private Sub Button_zurück_Click(sender As Object, e As EventArgs) Handles CustomButton1.Click

        Posmerken()
        Me.Hide()
        Startmaske.Show()

    End Sub

    Private Sub Beschreibung_Button_Click(sender As Object, e As EventArgs)
        MsgBox(beschreibung)
    End Sub

    ''' <summary>
    ''' Moves the form to the position that Posmerken saved. A missing value compares equal to "" in
    ''' Visual Basic, so it gets the default of 150,150.
    ''' </summary>
    Private Sub start_festlegen()

        Dim y As Integer
        Dim x As Integer

        Dim wert As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\LORLAVIO\Igases\Startposition", "Start", Nothing)
        If wert = "" Then wert = "(x=150,y=150)"

        ' Expects the text that Posmerken stores, such as "{X=120,Y=45}". "x" is found at 2, so
        ' the number starts at 4 and runs up to the comma at 7, giving "120".
        Dim Start As Integer = InStr(1, wert, "x", CompareMethod.Text) + 2
        Dim ende As Integer = InStr(1, wert, ",", CompareMethod.Text)

        x = CInt(Mid(wert, Start, ende - Start))

        ' For the y value the last character, the closing bracket, is dropped. "{X=120,Y=45}" has
        ' length 12 and "Y" at 8, so the number is taken from 10 for 12-10=2 characters, giving
        ' "45".
        Start = InStr(1, wert, "y", CompareMethod.Text) + 2
        ende = Len(wert)
        y = CInt(Mid(wert, Start, ende - Start))

        Me.Location = New Point(x, y)

    End Sub
    ''' <summary>
    ''' Saves the form's Location. Because it is not a string, the registry stores its text form,
    ''' such as "{X=120,Y=45}", which start_festlegen parses. Registry paths are case-insensitive,
    ''' so "igases" and "Igases" name the same key.
    ''' </summary>
    Private Sub Posmerken()

        Dim wert As Object

        wert = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\LORLAVIO\igases\Startposition", "Start", Nothing)

        If (wert Is Nothing) Then

            ' Hier anlegen falls Key nicht da ist

            My.Computer.Registry.CurrentUser.CreateSubKey("Software\LORLAVIO\Igases\Startposition").Close()
            ' The subkey is created first so the value can be written when neither key nor value
            ' exists yet; both branches store the same value.
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\LORLAVIO\Igases\Startposition", "Start", Me.Location)

        Else
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\LORLAVIO\Igases\Startposition", "Start", Me.Location)
        End If

    End Sub

End Class
