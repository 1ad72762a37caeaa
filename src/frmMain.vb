Public Class frmMain
    Dim myXmlDocument As New Xml.XmlDocument() With {.XmlResolver = Nothing}
    Dim MyXMLNode As Xml.XmlNode = myXmlDocument.SelectSingleNode("/WinSAT/WinSPR/SystemScore")
    Dim NomFinal As String = ""
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
       
        Dim Dossiers As String = If(Environment.GetEnvironmentVariable("WINSAT_DATASTORE"), "C:\Windows\Performance\WinSAT\DataStore")
        ' This must run before the check below, because it fills NomFinal with the newest Formal
        ' file.
        If IO.Directory.Exists(Dossiers) Then Dir(Dossiers)
        cbDD.Value = 7.9D
        cbGame.Value = 7.9D
        cbGlobal.Value = 7.9D
        cbRam.Value = 7.9D
        cbProcesseur.Value = 7.9D
        cbGrap.Value = 7.9D

        ' An empty NomFinal means no Formal file was found, so the user picks one.
        If NomFinal.Length <= 0 Then
            ofdFichier.Title = "Choisir une image à ajouter."
            ofdFichier.DefaultExt = ".jpg"
            ofdFichier.Filter = "Fichiers XML (*.xml)|*.xml"
            ofdFichier.InitialDirectory = Dossiers
            ofdFichier.AddExtension = True
            ofdFichier.CheckFileExists = True
            ofdFichier.CheckPathExists = True
            ofdFichier.DereferenceLinks = True
            ofdFichier.ReadOnlyChecked = False
            ofdFichier.ShowReadOnly = False
            If ofdFichier.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
                NomFinal = ofdFichier.FileName
                myXmlDocument.Load(NomFinal)
            End If
        Else
            myXmlDocument.Load(NomFinal)
        End If
           
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim WinSPRNode As Xml.XmlNode = myXmlDocument.SelectSingleNode("WinSAT/WinSPR")
        ' Nothing is loaded when the Open dialog was cancelled.
        If WinSPRNode Is Nothing Then Exit Sub
        Dim NewWinSPRXml As String = ""
       
        ' Decimal.ToString follows the current culture, so 7,9 becomes 7.9 in the file.
        NewWinSPRXml = "<SystemScore>" + cbGlobal.Value.ToString.Replace(",", ".") + "</SystemScore>"
        NewWinSPRXml += "<MemoryScore>" + cbRam.Value.ToString.Replace(",", ".") + "</MemoryScore>"
        NewWinSPRXml += "<CpuScore>" + cbProcesseur.Value.ToString.Replace(",", ".") + "</CpuScore>"
        NewWinSPRXml += "<CPUSubAggScore>" + cbProcesseur.Value.ToString.Replace(",", ".") + "</CPUSubAggScore>"
        NewWinSPRXml += "<VideoEncodeScore>" + cbGrap.Value.ToString.Replace(",", ".") + "</VideoEncodeScore>"
        NewWinSPRXml += "<GraphicsScore>" + cbGrap.Value.ToString.Replace(",", ".") + "</GraphicsScore>"
        NewWinSPRXml += "<Dx9SubScore>" + cbGrap.Value.ToString.Replace(",", ".") + "</Dx9SubScore>"
        NewWinSPRXml += "<Dx10SubScore>" + cbGrap.Value.ToString.Replace(",", ".") + "</Dx10SubScore>"
        NewWinSPRXml += "<GamingScore>" + cbGame.Value.ToString.Replace(",", ".") + "</GamingScore>"
        NewWinSPRXml += "<StdDefPlaybackScore>TRUE</StdDefPlaybackScore>"
        NewWinSPRXml += "<HighDefPlaybackScore>TRUE</HighDefPlaybackScore>"
        NewWinSPRXml += "<DiskScore>" + cbDD.Value.ToString.Replace(",", ".") + "</DiskScore>"
        ' This replaces every child of WinSPR, so any element not listed above is removed.
        WinSPRNode.InnerXml = NewWinSPRXml
        ' The loaded file is overwritten in place.
        myXmlDocument.Save(NomFinal)
    End Sub
    Public Sub Dir(ByVal sDirectory As String)
        Dim Tab As String()
        Dim Tab2 As String()
        Dim Dt As Date = CDate("2000-01-01 00:00:00")
        Dim DateFichier As Date
        Dim Fichiers As String()
        Fichiers = IO.Directory.GetFiles(sDirectory)
        Dim i As Integer
        For i = 0 To Fichiers.GetUpperBound(0)
            
            Tab = Fichiers(i).Split(IO.Path.DirectorySeparatorChar)
            Tab2 = Tab(Tab.Length - 1).Split("."c)
            If Tab2(Tab2.Length - 1) = "xml" Then
                ' Dot parts are expected as "yyyy-mm-dd hh", "mm", "ss", "fff Formal...", and so
                ' on, ending in "xml". Only part 3 with exactly four characters before "Formal"
                ' matches; names with fewer parts or a shorter part 3 are skipped.
                If Tab2.Length > 3 AndAlso Tab2(3).Length > 4 AndAlso Tab2(3).Substring(4, Tab2(3).Length - 4) = "Formal" Then
                    ' The first three dot parts are rejoined with ":" into "yyyy-mm-dd hh:mm:ss"
                    ' for CDate. Milliseconds are dropped, so on a tie within the same second the
                    ' first file listed is kept.
                    DateFichier = CDate(Tab2(0) + ":" + Tab2(1) + ":" + Tab2(2))
                    If Date.Compare(DateFichier, Dt) > 0 Then
                        NomFinal = Fichiers(i)
                        Dt = DateFichier
                    End If
                End If
            End If
        Next
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub
End Class
