Public Class NestCatch

    Private Sub Exception_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Exception_Button.Click
        Try
            nestLevel1()

        Catch ex As Exception
            AddListBox(ex)
        End Try

    End Sub

    ''' <summary>
    ''' レベル１
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub nestLevel1()

        Result_ListBox.Items.Add("---nestLevel1 START")

        Try
            nestLevel2()
        Catch ex As Exception
            AddListBox(ex)
        End Try

        Result_ListBox.Items.Add("---nestLevel1 END")

    End Sub

    ''' <summary>
    ''' レベル２
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub nestLevel2()
        ' Kept in a variable because a constant zero divisor fails to compile.
        Dim zero As Integer = 0

        Result_ListBox.Items.Add("---nestLevel2 START")

        Try
            ' Integer division (\) throws DivideByZeroException. This catch handles it, so the
            ' outer handlers log nothing and both END markers still print.
            zero = 10 \ zero

        Catch ex As Exception
            AddListBox(ex)

        End Try

        Result_ListBox.Items.Add("---nestLevel2 END")

    End Sub

    ''' <summary>
    ''' ListBoxにExceptionの情報を追加する
    ''' </summary>
    ''' <param name="ex"></param>
    ''' <remarks></remarks>
    Private Sub AddListBox(ByVal ex As Exception)

        '例外が発生したメソッドが属するクラスを表す名前
        Result_ListBox.Items.Add("Class" & vbTab & "⇒" & ex.TargetSite.ReflectedType.Name)
        '例外が発生したメソッドの名前
        Result_ListBox.Items.Add("Procedure" & vbTab & "⇒" & ex.TargetSite.Name)
        'エラーメッセージ
        Result_ListBox.Items.Add("message" & vbTab & "⇒" & ex.Message)

    End Sub
End Class
