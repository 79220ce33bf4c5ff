Public NotInheritable Class AboutBox1

    ''' <summary>
    ''' Runs on load and overwrites the designer texts for the version and description.
    ''' </summary>
    Private Sub AboutBox1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Задание текста формы во время выполнения, в соответствии с информацией о сборке.
        ' При разработке этой сборки задается название формы о программе.
        ' Схема Application: приложение -> свойства -> сведения о сборке -> заголовок
        Dim ApplicationTitle As String
        If My.Application.Info.Title <> "" Then ' Если заголовок не задан, используем имя сборки приложения.
            ApplicationTitle = My.Application.Info.Title
        Else
            ApplicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        Me.Text = String.Format("О программе {0}", "Личный кабинет")

        ' The version is read from the assembly at run time, so the designer's fixed version text
        ' never shows.
        Me.LabelVersion.Text = String.Format("Версия {0}", My.Application.Info.Version.ToString)
        Me.TextBoxDescription.Text = "Личный кабинет - программа для информирования членов товарищества о выполнении их решений и отображения начислений и платежей владельца"
    End Sub

    ''' <summary>
    ''' Esc also closes the dialog, since this button is the form's CancelButton.
    ''' </summary>
    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

    Private Sub TextBoxDescription_TextChanged(sender As Object, e As EventArgs) Handles TextBoxDescription.TextChanged

    End Sub

End Class
