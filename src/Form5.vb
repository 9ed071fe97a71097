' Stores the Teeworlds install path chosen by the user in an XML settings file under application
' data, then asks Form3 to refresh its maps. The OK handler reads the existing settings, replaces
' only the path and writes the whole object back, so other saved values survive. The public loader
' is also used by Form4.
Imports System.Xml.Serialization
Imports System.IO

Public Class Form5
    
    Private Sub cmdPathCancel_Click(sender As Object, e As EventArgs) Handles cmdPathCancel.Click
        Form1.Enabled = True
        Me.Hide()
    End Sub
    Private Sub Form5_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        cmdPathCancel_Click(Nothing, Nothing)
    End Sub


    Private Sub cmdOpenPathDialog_Click(sender As Object, e As EventArgs) Handles cmdOpenPathDialog.Click
        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtTeeworldsPath.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' FileMode.Create replaces any existing file, so the output holds only this object's
    ''' serialized form.
    ''' </summary>
    Public Sub WriteToXmlFile(ByVal pv_objObject As Object, ByVal pv_strFilePath As String)

        Dim objWriter As System.Xml.Serialization.XmlSerializer
        Dim objFileStream As FileStream

        objWriter = New System.Xml.Serialization.XmlSerializer(pv_objObject.GetType())
        objFileStream = New FileStream(pv_strFilePath, System.IO.FileMode.Create)
        objWriter.Serialize(objFileStream, pv_objObject)
        objFileStream.Close()

    End Sub

    ''' <summary>
    ''' The serializer is built from the runtime type of the object passed in, so callers must pass
    ''' an instance. On success, the deserialized object replaces it through ByRef; any error leaves
    ''' it unchanged.
    ''' </summary>
    Public Sub LoadFromXmlFile(ByRef pv_objObject As Object, ByVal pv_strFilePath As String)

        Dim objFileStream As FileStream = Nothing
        Try
            Dim xmlSerializer As System.Xml.Serialization.XmlSerializer

            xmlSerializer = New System.Xml.Serialization.XmlSerializer(pv_objObject.GetType())
            objFileStream = New FileStream(pv_strFilePath, FileMode.Open, FileAccess.Read)
            pv_objObject = xmlSerializer.Deserialize(objFileStream)
        Catch ex As Exception
        Finally
            If objFileStream IsNot Nothing Then objFileStream.Close()
        End Try

    End Sub

    Private Settings As cls_TSC_Settings
    Dim appdata As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
    Private Sub cmdPathOK_Click(sender As Object, e As EventArgs) Handles cmdPathOK.Click
        Settings = New cls_TSC_Settings
        LoadFromXmlFile(Settings, appdata & "\Teeworlds\TSC_Settings.xml")
        Settings.TeeworldsPath = txtTeeworldsPath.Text
        WriteToXmlFile(Settings, appdata & "\Teeworlds\TSC_Settings.xml")

        Form3.refreshmaps()

        Form1.Enabled = True
        Me.Hide()
    End Sub
End Class
