' Shows a timed progress screen while game state is written to or read from BlockBuster.bbs, then
' opens the Main form. The Load handler does all file work synchronously, before the first timer
' tick, and picks the branch from the shared Saving and Loading flags in Storage. The timer only
' fills the bar and switches forms.
Imports System.Xml
Imports System.Xml.Serialization
Imports System.IO

Public Class Save_Load_Menu
    Private Storage As New Storage()

    Private Sub Save_Load_Menu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Bomb_Icon
        ProgressBar1.Maximum = 100
        ProgressBar1.Value = 0

        Timer1.Start()


        ' Saving wins over Loading, and it is cleared before serializing, so every saved file
        ' records Saving as False.
        If Storage.Saving = True Then
            lblSaveLoad.Text = "Saving"
            Storage.Saving = False

            Dim saveSerializer As New XmlSerializer(GetType(Storage))
            Dim file As New StreamWriter("BlockBuster.bbs")
            saveSerializer.Serialize(file, Storage)
            file.Close()
        ElseIf Storage.Loading = True AndAlso File.Exists("BlockBuster.bbs") Then
            lblSaveLoad.Text = "Loading"
            Dim loadSerializer As New XmlSerializer(GetType(Storage))
            Dim stream As New FileStream("BlockBuster.bbs", FileMode.Open)
            Dim readerSettings As New XmlReaderSettings()
            readerSettings.DtdProcessing = DtdProcessing.Prohibit
            readerSettings.XmlResolver = Nothing
            Dim reader As XmlReader = XmlReader.Create(stream, readerSettings)
            ' The returned object is discarded: each property setter writes into Storage's shared
            ' fields, and that is what restores the state.
            loadSerializer.Deserialize(reader)
            reader.Close()
            stream.Close()
            ' Deserializing overwrote Loading with the value stored in the file, so it is set back
            ' to True here.
            Storage.Loading = True
            
        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' At 5 per tick against a maximum of 100, Main opens after 20 ticks.
        ProgressBar1.Increment(5)
        If ProgressBar1.Value = ProgressBar1.Maximum Then
            Timer1.Stop()
            Main.Show()
            Me.Close()
        End If

    End Sub
End Class
