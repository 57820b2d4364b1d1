Imports System.Reflection.Assembly
Imports System.Reflection


Public Class DiaAbout

    Private Sub DiaAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim MyAssembly As Reflection.Assembly = Reflection.Assembly.GetExecutingAssembly
        Dim AppName As String
        Dim MyAssemblyName As Reflection.AssemblyName = MyAssembly.GetName
        AppName = MyAssemblyName.Name

        lblVersion.Text = "Version: " & CStr(MyAssemblyName.Version.Major) & "." & CStr(MyAssemblyName.Version.Minor) & "     Build:" & CStr(MyAssemblyName.Version.Build)
        ' GetDirectoryName drops the file name and leaves the folder that holds the database.
        lblDataPathValue.Text = IO.Path.GetDirectoryName(cyroRexMod.tpDataPath.Database)
        lblAppPathValue.Text = IO.Path.GetDirectoryName(MyAssembly.Location)

        Me.Text = String.Format("About {0}", AppName)
        lblProductName.Text = AppName
        lblCopyright.Text = My.Application.Info.Copyright
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub
End Class
