Imports System.Xml
''' <summary>
''' Update settings: shows the update address that the update check reads and saves a changed one.
''' Data/update.xml has the layout that Read_XML_info reads: the setting's first inner element
''' holds the text.
''' </summary>
Public Class premium
    Private Const SettingsFile As String = "Data/update.xml"

    Friend Shared Function UpdateAddress() As String
        Dim xmlDoc = New XmlDocument
        xmlDoc.Load(SettingsFile)
        Return xmlDoc.DocumentElement.Item("address").ChildNodes.Item(0).InnerText
    End Function

    Private Sub premium_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = UpdateAddress()
    End Sub

    ' OK saves the address. Cancel closes the form without writing the file.
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim xmlDoc = New XmlDocument
        xmlDoc.Load(SettingsFile)
        xmlDoc.DocumentElement.Item("address").ChildNodes.Item(0).InnerText = TextBox1.Text
        xmlDoc.Save(SettingsFile)
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
