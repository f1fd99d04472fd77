''' <summary>
''' Tests drive the password form and application start-up through xUnit facts on the WinForms
''' message loop. The constructor resets stored settings before each test, and Dispose closes every
''' open form and pumps pending messages so the next test starts clean. A message box blocks
''' PerformClick, so a timer ticking every 100 ms closes modal forms from inside that box's message
''' loop and counts them. The facts cover storing a salted PBKDF2 hash, Cancel setting first, and
''' how each language menu item changes texts across several forms.
''' </summary>
Public Class PassTests
    Implements IDisposable

    Public Sub New()
        ' Restores defaults so each test sees, for example, lan as "en".
        App.Settings.Reset()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The array is a copy because closing a form removes it from OpenForms during the loop.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            f.Close()
        Next
        Application.DoEvents() ' takes the quit message that Mono leaves queued after Application.Exit or a run
    End Sub

    ' Clicks the button and closes each message box it shows; returns how many it showed.
    Private Function ClickAndCountMessages(button As Button) As Integer
        Dim count = 0
        ' A forms timer ticks on the UI thread, so it still fires while a modal message box runs
        ' its own loop.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f In Application.OpenForms.Cast(Of Form).Where(Function(o) o.Modal).ToArray()
                                   count += 1
                                   f.Close()
                               Next
                           End Sub
        t.Start()
        button.PerformClick()
        ' PerformClick returns only after every box is closed, so count is final here.
        t.Stop()
        Return count
    End Function

    <Fact>
    Public Sub StartOpensPassWithItsIconAndSavesSettingsOnExit()
        Dim shown As Form = Nothing
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               ' Waits until Run has shown the start form.
                               If Application.OpenForms.Count = 0 Then Return
                               ' Stopping first makes the handler act only once.
                               t.Stop()
                               shown = Application.OpenForms(0)
                               ' A changed value lets Reload below prove that settings were saved
                               ' on exit.
                               App.Settings.pass = "kept"
                               shown.Close()
                           End Sub
        Assert.Equal("en", App.Settings.lan)
        App.Settings.PropertyValues("lan").SerializedValue = Nothing ' read but never saved, as on a first start
        t.Start()
        ' Run blocks until the last form closes, which the tick does.
        App.Application.Run(New String() {})
        Assert.IsType(Of The_padlock.pass)(shown)
        Assert.NotSame(New Form().Icon, shown.Icon)
        App.Settings.Reload()
        Assert.Equal("kept", App.Settings.pass)
        Assert.Equal("en", App.Settings.lan)
    End Sub

    <Fact>
    Public Sub CreatePasswordChecksBothFields()
        Dim f = App.Forms.pass
        f.Show()
        App.Settings.first = False
        ' Empty fields give one message, leave pass empty and leave first unchanged.
        Assert.Equal(1, ClickAndCountMessages(f.Button1))
        Assert.Equal("", App.Settings.pass)
        Assert.False(App.Settings.first)

        f.TextBox1.Text = "secret"
        f.TextBox2.Text = "other"
        ' Mismatched fields give one message and set first to True.
        Assert.Equal(1, ClickAndCountMessages(f.Button1))
        Assert.Equal("", App.Settings.pass)
        Assert.True(App.Settings.first)

        f.TextBox2.Text = "secret"
        Assert.Equal(0, ClickAndCountMessages(f.Button1))
        Dim saved = App.Settings.pass.Split(":"c) ' salt and PBKDF2 hash, never the password itself
        ' Recomputes the hash from the stored salt with 100000 SHA256 iterations and 32 bytes,
        ' which must match the stored hash.
        Assert.Equal(saved(1), Convert.ToBase64String(New Security.Cryptography.Rfc2898DeriveBytes("secret", Convert.FromBase64String(saved(0)), 100000, Security.Cryptography.HashAlgorithmName.SHA256).GetBytes(32)))
        Assert.False(App.Settings.first)
        Assert.True(f.IsDisposed)
        Assert.True(App.Forms.Form1.Visible)
    End Sub

    <Fact>
    Public Sub CancelSetsFirst()
        Dim f = App.Forms.pass
        f.Show()
        App.Settings.first = False
        f.Button2.PerformClick()
        Assert.True(App.Settings.first)
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub EachLanguageSetsLanAndTheTextsOfAllForms()
        Dim f = App.Forms.pass
        ' Each row holds the menu item, the lan code, then the expected texts on pass, Form1,
        ' login and settings.
        Dim cases = {
            ({f.PortuguêsToolStripMenuItem, "pt", "Criar", "Trancar objeto selecionado", "Entrar", "Mudar palavra-passe"}),
            ({f.FranceToolStripMenuItem, "fr", "Créer", "Verrouiller l'objet sélectionné", "Login", "Changer le mot de passe"}),
            ({f.EspañolToolStripMenuItem, "es", "Crear", "Bloquear el objeto seleccionado", "Entrar", "Cambiar la contraseña"}),
            ({f.ItalianoToolStripMenuItem, "it", "Creare", "Bloccare l'oggetto selezionato", "Entrare", "Modifica della password"}),
            ({f.EnglishToolStripMenuItem, "en", "Create", "Lock selected item", "Login", "Change password"})}
        For Each c In cases
            CType(c(0), ToolStripMenuItem).PerformClick()
            Assert.Equal(c(1), App.Settings.lan)
            Assert.Equal(c(2), f.Button1.Text)
            Assert.Equal(c(3), App.Forms.Form1.Button1.Text)
            Assert.Equal(c(4), App.Forms.login.Button2.Text)
            Assert.Equal(c(5), App.Forms.settings.TabPage2.Text)
        Next
    End Sub
End Class
