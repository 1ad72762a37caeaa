' Runs frmMain as the program does: Show runs Form1_Load on a WINSAT_DATASTORE folder made for
' the test, controls are found by name and Apply is clicked.
Public Class FrmMainTests
    ''' <summary>
    ''' Every file the tests create starts with this exact text. Files that Apply must not touch are
    ''' later compared with it character for character.
    ''' </summary>
    Private Const Assessment As String = "<WinSAT><WinSPR><SystemScore>1.0</SystemScore><LimitsApplied>FALSE</LimitsApplied></WinSPR></WinSAT>"
    ''' <summary>
    ''' Only the timer handler in ShowMain sets this. The second test clears it by hand before it
    ''' calls ShowMain again.
    ''' </summary>
    Private dialogSeen As Boolean

    <Fact>
    Public Sub StartLoadsNewestFormalFileAndApplyWritesItWithDots()
        Dim dataStore As String = NewFolder()
        Dim older As String = Write(dataStore, "2013-05-12 14.22.45.123 Formal.Assessment (Initial).WinSAT.xml")
        Dim newer As String = Write(dataStore, "2014-01-02 09.10.11.000 Formal.Assessment (Recent).WinSAT.xml")
        ' This file is newer than both Formal files but is not Formal, so it must stay unchanged.
        Dim notFormal As String = Write(dataStore, "2015-03-04 05.06.07.000 Cpu.Assessment (Recent).WinSAT.xml")
        ' These names do not follow the WinSAT pattern and are never asserted on.
        Write(dataStore, "notes.xml")
        Write(dataStore, "scores.2014.01.02.xml")
        Dim culture As CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        ' fr-FR formats 2.1 as "2,1". The expected XML below uses dots, so Apply has to write the
        ' values independently of the current culture.
        Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("fr-FR")
        Try
            Dim main As Form = ShowMain(dataStore, Nothing)
            Assert.False(dialogSeen)
            Dim boxes As String() = {"cbGlobal", "cbProcesseur", "cbRam", "cbGrap", "cbGame", "cbDD"}
            For Each name As String In boxes
                ' The boxes read 7.9 right after loading, even though the loaded file holds
                ' SystemScore 1.0.
                Assert.Equal(7.9D, Box(main, name).Value)
            Next
            ' These values follow the order of boxes: cbGlobal 2.1 becomes SystemScore,
            ' cbProcesseur 3.2 becomes CpuScore and CPUSubAggScore, cbGrap 5.4 fills four
            ' graphics-related scores, and so on.
            Dim values As Decimal() = {2.1D, 3.2D, 4.3D, 5.4D, 6.5D, 1.7D}
            For i As Integer = 0 To boxes.Length - 1
                Box(main, boxes(i)).Value = values(i)
            Next
            CType(main.Controls.Find("Button1", False)(0), Button).PerformClick()
            main.Close()
        Finally
            ' The culture is restored even when an assertion above fails, so other tests keep the
            ' original culture.
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try

        ' The whole WinSPR content is replaced: LimitsApplied disappears and both playback scores
        ' become TRUE.
        Assert.Equal("<SystemScore>2.1</SystemScore><MemoryScore>4.3</MemoryScore><CpuScore>3.2</CpuScore>" &
                     "<CPUSubAggScore>3.2</CPUSubAggScore><VideoEncodeScore>5.4</VideoEncodeScore>" &
                     "<GraphicsScore>5.4</GraphicsScore><Dx9SubScore>5.4</Dx9SubScore><Dx10SubScore>5.4</Dx10SubScore>" &
                     "<GamingScore>6.5</GamingScore><StdDefPlaybackScore>TRUE</StdDefPlaybackScore>" &
                     "<HighDefPlaybackScore>TRUE</HighDefPlaybackScore><DiskScore>1.7</DiskScore>", Spr(newer).InnerXml)
        Assert.Equal(Assessment, File.ReadAllText(older))
        Assert.Equal(Assessment, File.ReadAllText(notFormal))
    End Sub

    <Fact>
    Public Sub WithoutFormalFileTheOpenDialogPicksTheFileThatApplyWrites()
        Dim dataStore As String = NewFolder()
        Dim notFormal As String = Write(dataStore, "2015-03-04 05.06.07.000 Cpu.Assessment (Recent).WinSAT.xml")
        ' The picked file sits in its own folder, so frmMain cannot find it in the DataStore.
        Dim picked As String = Write(NewFolder(), "picked.xml")

        Dim main As Form = ShowMain(dataStore, picked)
        Assert.True(dialogSeen)
        Box(main, "cbGlobal").Value = 3.3D
        CType(main.Controls.Find("Button1", False)(0), Button).PerformClick()
        main.Close()

        Assert.Equal("3.3", Spr(picked).SelectSingleNode("SystemScore").InnerText)
        Assert.Equal(Assessment, File.ReadAllText(notFormal))

        ' A missing DataStore folder offers the dialog too; after Cancel, Apply has nothing to write.
        dialogSeen = False
        main = ShowMain(Path.Combine(dataStore, "missing"), Nothing)
        Assert.True(dialogSeen)
        CType(main.Controls.Find("Button1", False)(0), Button).PerformClick()
        main.Close()
    End Sub

    ' Shows frmMain on dataStore. An Open dialog that appears meanwhile gets fileToPick and Open,
    ' or Cancel when fileToPick is Nothing, so that a broken start fails instead of waiting.
    Private Function ShowMain(dataStore As String, fileToPick As String) As Form
        ' This must be set before the form is constructed and shown, because Form1_Load reads it
        ' while Show runs.
        Environment.SetEnvironmentVariable("WINSAT_DATASTORE", dataStore)
        ' The Tick handler closes the Open dialog on the UI thread. The dialog's own message loop
        ' keeps delivering ticks while Show is blocked inside Form1_Load.
        Dim timer As New Timer() With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                ' Any open form other than frmMain is taken to be the dialog.
                Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) Not TypeOf f Is WindowsApplication1.frmMain)
                If dialog Is Nothing Then Return
                ' The timer is stopped before any click, so a second tick cannot act on the same
                ' dialog again.
                timer.Stop()
                dialogSeen = True
                Dim buttons As IEnumerable(Of Button) = dialog.Controls.OfType(Of Button)()
                If fileToPick Is Nothing Then
                    buttons.First(Function(b) b.Text = "Cancel").PerformClick()
                Else
                    ' The exact-type and DropDown checks pick the dialog's editable file-name box.
                    ' Derived or drop-down-list combo boxes are skipped.
                    dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = fileToPick
                    buttons.First(Function(b) b.Text = "Open").PerformClick()
                End If
            End Sub
        timer.Start()
        Dim main As New WindowsApplication1.frmMain()
        main.Show()
        ' If no dialog appeared, the timer is still running at this point, and disposing it stops
        ' it.
        timer.Dispose()
        Return main
    End Function

    Private Shared Function Box(main As Form, name As String) As NumericUpDown
        ' Only direct children of the form are searched. A missing name throws instead of
        ' returning Nothing.
        Return CType(main.Controls.Find(name, False)(0), NumericUpDown)
    End Function

    Private Shared Function NewFolder() As String
        ' The random name keeps each call's folder separate. The folders are not deleted
        ' afterwards.
        Return Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    End Function

    Private Shared Function Write(folder As String, name As String) As String
        Dim file As String = Path.Combine(folder, name)
        IO.File.WriteAllText(file, Assessment)
        Return file
    End Function

    Private Shared Function Spr(file As String) As XmlNode
        Dim document As New XmlDocument()
        document.Load(file)
        ' This returns Nothing when the file has no /WinSAT/WinSPR element.
        Return document.SelectSingleNode("/WinSAT/WinSPR")
    End Function
End Class
