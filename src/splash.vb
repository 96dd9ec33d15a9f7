Public NotInheritable Class splash

    ''' <summary>
    ''' The designer text of Version must already be a format string: {0} takes the major and {1}
    ''' the minor version, so "Version {0}.{1}" with version 2.5 shows "Version 2.5".
    ''' </summary>
    Private Sub splash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'アプリケーションのタイトル
        If My.Application.Info.Title <> "" Then
            ApplicationTitle.Text = My.Application.Info.Title
        Else
            'タイトルを入力していない場合は、コードから直接 
            'AssemblyInfo から値を取り出します。 
            ApplicationTitle.Text = System.IO.Path.GetFileNameWithoutExtension( _
               My.Application.Info.AssemblyName)
        End If

        'メインのバージョン情報をダイアログに表示します。 
        Version.Text = System.String.Format(Version.Text, _
               My.Application.Info.Version.Major, My.Application.Info.Version.Minor)

        'Copyright (著作権) 情報
        Copyright.Text = My.Application.Info.Copyright
    End Sub
End Class
