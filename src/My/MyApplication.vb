Namespace My
    Partial Friend Class MyApplication
        Private _updateChecked As Boolean = False
        ''' <summary>
        ''' Holds the dialog outcome. It stays None when no update is found, and it is forced to No
        ''' after an install so that OnInitialize treats the install like a decline.
        ''' </summary>
        Private _updateResult As DialogResult = DialogResult.None

        ''' <summary>
        ''' Runs before the splash main form is created; returning False stops startup, so no main
        ''' window opens.
        ''' </summary>
        Protected Overrides Function OnInitialize(commandLineArgs As System.Collections.ObjectModel.ReadOnlyCollection(Of String)) As Boolean
            Dim result As Boolean = MyBase.OnInitialize(commandLineArgs)

            ' Observação: esta chamada bloqueia a interface do usuário enquanto aplica novas versões.
            CheckForUpdatesSync()

            ' A No answer and a finished install both leave No here, so this path ends startup
            ' only when UpdateIsMandatory also returns True.
            If _updateResult = DialogResult.No AndAlso UpdateIsMandatory() Then
                Return False  ' Isso encerra o aplicativo já que o usuário rejeitou uma atualização obrigatória.
            End If
            Return result
        End Function

        Private Sub CheckForUpdatesSync()
            ' A minimized helper form, kept out of the taskbar, owns the message box and is the
            ' target of Invoke; Using disposes it even if the check throws.
            Using splash As New Form()
                splash.ShowInTaskbar = False
                splash.WindowState = FormWindowState.Minimized

                'Mostrar informações sobre a verificação
                splash.Show()

                'Deixar o Windows processar as mensagens pendentes.
                My.Application.DoEvents()

                'Verificar se tem atualizações
                Dim info As VersionInfo = UpdateChecker.CheckForUpdates()

                ' Nothing means no newer version, so no dialog is shown.
                If info IsNot Nothing Then

                    ' Perguntar ao usuário, na thread principal, se deseja atualizar
                    _updateResult = CType(splash.Invoke(Function() MessageBox.Show(splash, $"Uma nova versão ({info.Version}) está disponível. Deseja atualizar agora?{Environment.NewLine}{Environment.NewLine}Notas da versão: {info.ReleaseNotes}", "Atualização Disponível", If(info.Mandatory, MessageBoxButtons.OK, MessageBoxButtons.YesNo), MessageBoxIcon.Information)), DialogResult)

                    ' A mandatory update shows only an OK button, which returns OK rather than
                    ' Yes, so Mandatory is checked separately to still install it.
                    If _updateResult = DialogResult.Yes OrElse info.Mandatory Then
                        ' Invoke runs the download on the form's thread and blocks until the
                        ' install returns.
                        splash.Invoke(Sub() UpdateChecker.DownloadAndUpdate(info))
                        ' O aplicativo será reiniciado com a nova versão
                        _updateResult = DialogResult.No
                    End If
                End If

                splash.Close()
            End Using
        End Sub

        Private Function UpdateIsMandatory() As Boolean
            ' Retorne False se a atualização não for obrigatória; caso contrário, coloque aqui a lógica que decide se ela é. Não bloqueie a interface desta thread para sugerir uma atualização.

            Return False
        End Function
    End Class
End Namespace
