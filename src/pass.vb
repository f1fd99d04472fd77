''' <summary>
''' Creates the first password: the user types it twice, and on a match it is stretched with PBKDF2
''' and kept in My.Settings.pass, then Form1 is shown. Cancelling leaves My.Settings.first set to
''' True and exits the application. A button opens a language menu. Each menu item stores a code in
''' My.Settings.lan and rewrites the captions of this form and of Form1, login and settings through
''' their default instances. Validation messages are chosen from the same stored code, so they
''' follow the last language picked.
''' </summary>
Public Class pass

    ''' <summary>
    ''' Cancel keeps the first-run flag True before exiting, so no password counts as set up.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        My.Settings.first = True
        Application.Exit()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' An empty first box is rejected in the ElseIf branch below. The confirmation box is only
        ' compared for equality, so an empty confirmation with a filled first box is treated as a
        ' mismatch.
        If TextBox1.Text <> "" Then
            If TextBox2.Text = TextBox1.Text Then
                ' This constructor overload makes a random 16-byte salt and uses 100000 iterations
                ' of HMAC-SHA256. Each run gives a different salt, so the same password never
                ' produces the same stored string twice.
                Dim hash As New Security.Cryptography.Rfc2898DeriveBytes(TextBox2.Text, 16, 100000, Security.Cryptography.HashAlgorithmName.SHA256)
                ' The stored format is base64(salt) ":" base64(32-byte key). Base64 turns 16 salt
                ' bytes into 24 characters and 32 key bytes into 44, so the value is 69 characters
                ' with the colon at index 24. Whatever checks a password later must split on the
                ' colon and derive again with the same salt, iteration count, hash and length to
                ' match.
                My.Settings.pass = Convert.ToBase64String(hash.Salt) & ":" & Convert.ToBase64String(hash.GetBytes(32))
                ' The flag is cleared only after the hash is saved, so it marks that a password
                ' exists.
                My.Settings.first = False
                ' Form1 is shown before this form closes. pass_Load closed it earlier, and this
                ' call brings the default instance back.
                Form1.Show()
                Me.Close()
            ElseIf TextBox2.Text <> TextBox1.Text Then
                ' The flag stays True after a mismatch, so setup still counts as unfinished.
                My.Settings.first = True
                ' The message depends on the stored language code. A value outside en, pt, fr, es
                ' and it matches no branch, so the mismatch produces no message at all.
                If My.Settings.lan = "en" Then
                    MsgBox("The confirm password doesn't match with the new password.", MsgBoxStyle.Information)
                ElseIf My.Settings.lan = "pt" Then
                    MsgBox("A palavra-passe de confirmação não coincide com a nova palavra-passe.", MsgBoxStyle.Information)
                ElseIf My.Settings.lan = "fr" Then
                    MsgBox("La confirmation de mot de passe ne correspond pas au nouveau mot de passe.", MsgBoxStyle.Information)
                ElseIf My.Settings.lan = "es" Then
                    MsgBox("La contraseña de confirmación no coincide con la nueva contraseña.", MsgBoxStyle.Information)
                ElseIf My.Settings.lan = "it" Then
                    MsgBox("La password di conferma non corrisponde con la nuova password.", MsgBoxStyle.Information)
                End If
            End If
        ElseIf TextBox1.Text = "" Then
            ' The same five-way language choice as above applies here. An unknown code leaves the
            ' blank password rejected silently.
            If My.Settings.lan = "en" Then
                MsgBox("Cannot leave the password blank!", MsgBoxStyle.Information)
            ElseIf My.Settings.lan = "pt" Then
                MsgBox("Não pode deixar a password em branco!", MsgBoxStyle.Information)
            ElseIf My.Settings.lan = "fr" Then
                MsgBox("Impossible de quitter le mot de passe vide!", MsgBoxStyle.Information)
            ElseIf My.Settings.lan = "es" Then
                MsgBox("No puede dejar la contraseña en blanco!", MsgBoxStyle.Information)
            ElseIf My.Settings.lan = "it" Then
                MsgBox("Non è possibile lasciare vuota la password!", MsgBoxStyle.Information)
            End If
        End If

    End Sub

    Private Sub pass_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Form1 is closed through its default instance while this form loads, and the create
        ' button shows it again later.
        Form1.Close()
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' Offsets 0 and Button3.Height put the menu's top-left corner at the button's bottom-left
        ' corner, so the menu drops down just below it.
        Me.ContextMenuStrip1.Show(Me.Button3, 0, Me.Button3.Height)
    End Sub

    Private Sub FranceToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FranceToolStripMenuItem.Click
        ' The code is saved first so that the validation messages in Button1_Click switch to
        ' French. The remaining lines relabel Form1, login, this form and settings.
        My.Settings.lan = "fr"
        ' Form1, login and settings are reached through their default form instances, so the new
        ' captions apply to those instances.
        Form1.Label1.Text = "Faites glisser le fichier / dossier ici:"
        Form1.Button1.Text = "Verrouiller l'objet sélectionné"
        Form1.Button2.Text = "Déverrouiller l'objet sélectionné"
        Form1.Button3.Text = "Options"
        Form1.Button4.Text = "Vérifiez les mises à jour"
        Form1.Button5.Text = "Support"

        login.Label1.Text = "Mot de passe"
        login.Button1.Text = "Annuler"
        login.Button2.Text = "Login"

        Label1.Text = "Créer mot de passe"
        Button1.Text = "Créer"
        Button2.Text = "Annuler"
        Label2.Text = "Mot de passe"
        Label3.Text = "Confirmation mot de passe"
        Button3.Text = "changer de langue"

        ' The settings tab captions follow each language's own wording. TabPage1 is labelled for
        ' language here but for general options in English, Portuguese and Italian.
        settings.Text = "Options"
        settings.TabPage1.Text = "langue"
        settings.TabPage2.Text = "Changer le mot de passe"
        settings.Label2.Text = "Mot de passe actuel"
        settings.Label1.Text = "Créer nouveau mot de passe"
        settings.Label3.Text = "Nouveau mot de passe"
        settings.Label4.Text = "Confirmez le mot de passe"
        settings.Button3.Text = "Changer"
        settings.CheckBox1.Text = "Masquer les fichiers / dossiers"
        settings.Label5.Text = "Langue"
    End Sub

    Private Sub EnglishToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EnglishToolStripMenuItem.Click
        ' The English handler writes the same set of controls as the other language handlers. A
        ' control left out of one handler would keep the previous language's text after switching.
        My.Settings.lan = "en"
        Form1.Label1.Text = "Drag and drop the folder/file to here:"
        Form1.Button1.Text = "Lock selected item"
        Form1.Button2.Text = "Unlock selected item"
        Form1.Button3.Text = "Settings"
        Form1.Button4.Text = "Check for updates"
        Form1.Button5.Text = "Support"

        login.Label1.Text = "Password"
        login.Button1.Text = "Cancel"
        login.Button2.Text = "Login"

        Label1.Text = "Create password"
        Label2.Text = "Password"
        Label3.Text = "Confirm password"
        Button1.Text = "Create"
        Button2.Text = "Cancel"
        Button3.Text = "Change language"

        settings.Text = "Settings"
        settings.TabPage1.Text = "General Settings"
        settings.TabPage2.Text = "Change password"
        settings.Label2.Text = "Current password"
        settings.Label1.Text = "Create new password"
        settings.Label3.Text = "New password"
        settings.Label4.Text = "Confirm password"
        settings.Button3.Text = "Change"
        settings.CheckBox1.Text = "Hide files/folders"
        settings.Label5.Text = "Language"
    End Sub

    Private Sub PortuguêsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PortuguêsToolStripMenuItem.Click
        ' The code is saved as "pt", and the validation branches in Button1_Click test for that
        ' exact string.
        My.Settings.lan = "pt"
        Form1.Label1.Text = "Arraste ficheiro/pasta para aqui:"
        Form1.Button1.Text = "Trancar objeto selecionado"
        Form1.Button2.Text = "Destrancar objeto selecionado"
        Form1.Button3.Text = "Opções"
        Form1.Button4.Text = "Verificar atualizações"
        Form1.Button5.Text = "Suporte"

        login.Label1.Text = "Palavra-passe"
        login.Button1.Text = "Cancelar"
        login.Button2.Text = "Entrar"

        Label1.Text = "Criar palavra-passe"
        Button1.Text = "Criar"
        Button2.Text = "Cancelar"
        Label2.Text = "Palavra-passe"
        Label3.Text = "Palavra-passe de confirmação"
        Button3.Text = "Mudar idioma"

        settings.Text = "Opções"
        settings.TabPage1.Text = "Opções gerais"
        settings.TabPage2.Text = "Mudar palavra-passe"
        settings.Label2.Text = "Palavra-passe actual"
        settings.Label1.Text = "Criar nova palavra-passe"
        settings.Label3.Text = "Nova palavra-passe"
        settings.Label4.Text = "Confirmar palavra-passe"
        settings.Button3.Text = "Mudar"
        settings.CheckBox1.Text = "Ocultar ficheiros/pastas"
        settings.Label5.Text = "Idioma"
    End Sub

    Private Sub EspañolToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EspañolToolStripMenuItem.Click
        ' The code is saved as "es", and the validation branches in Button1_Click test for that
        ' exact string.
        My.Settings.lan = "es"
        Form1.Label1.Text = "Arrastre el archivo / carpeta aquí:"
        Form1.Button1.Text = "Bloquear el objeto seleccionado"
        Form1.Button2.Text = "Desbloquear el objeto seleccionado"
        Form1.Button3.Text = "Opciones"
        Form1.Button4.Text = "Buscar actualizaciones"
        Form1.Button5.Text = "Soporte"

        login.Label1.Text = "Contraseña"
        login.Button1.Text = "Cancelar"
        login.Button2.Text = "Entrar"

        Label1.Text = "Crear contraseña"
        Button1.Text = "Crear"
        Button2.Text = "Cancelar"
        Label2.Text = "Contraseña"
        Label3.Text = "Contraseña de confirmación"
        Button3.Text = "Cambiar el idioma"

        settings.Text = "Opciones"
        settings.TabPage1.Text = "Lengua"
        settings.TabPage2.Text = "Cambiar la contraseña"
        settings.Label2.Text = "Contraseña actual"
        settings.Label1.Text = "Crear una nueva contraseña"
        settings.Label3.Text = "Nueva contraseña"
        settings.Label4.Text = "Confirme su contraseña"
        settings.Button3.Text = "Cambiar"
        settings.CheckBox1.Text = "Ocultar archivos / carpetas"
        settings.Label5.Text = "Idioma"
    End Sub

    Private Sub ItalianoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ItalianoToolStripMenuItem.Click
        ' The code is saved as "it", and the validation branches in Button1_Click test for that
        ' exact string.
        My.Settings.lan = "it"
        Form1.Label1.Text = "Trascinare file / cartella qui:"
        Form1.Button1.Text = "Bloccare l'oggetto selezionato"
        Form1.Button2.Text = "Sblocca oggetto selezionato"
        Form1.Button3.Text = "Opzioni"
        Form1.Button4.Text = "Controlla aggiornamenti"
        Form1.Button5.Text = "Supporto"

        login.Label1.Text = "Password"
        login.Button1.Text = "Annullare"
        login.Button2.Text = "Entrare"

        Label1.Text = "Crea password"
        Button1.Text = "Creare"
        Button2.Text = "Annullare"
        Label2.Text = "Password"
        Label3.Text = "Conferma password"
        Button3.Text = "Cambia la lingua"

        settings.Text = "Opzioni"
        settings.TabPage1.Text = "Opzioni generali"
        settings.TabPage2.Text = "Modifica della password"
        settings.Label2.Text = "Password attuale"
        settings.Label1.Text = "Crea nuova password"
        settings.Label3.Text = "Nuova password"
        settings.Label4.Text = "Conferma password"
        settings.Button3.Text = "Cambiare"
        settings.CheckBox1.Text = "Nascondi file / cartelle"
        settings.Label5.Text = "Lingua"
    End Sub
End Class
