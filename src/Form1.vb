''' <summary>
''' Lists the name of each string resource in a drop-down and shows the chosen entry's text in the
''' text box. The Load handler must fill the list before a selection can show anything.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = Drawing.Icon.FromHandle(My.Resources.icon1.GetHicon())
        Dim keys As New List(Of String)
        ' Only string entries are kept, so images like the icon never appear. The two True
        ' arguments let the set be loaded if needed and fall back to parent cultures.
        For Each entry As DictionaryEntry In My.Resources.ResourceManager.GetResourceSet(Globalization.CultureInfo.CurrentUICulture, True, True)
            If TypeOf entry.Value Is String Then keys.Add(CStr(entry.Key))
        Next
        keys.Sort()
        ComboBox1.Items.AddRange(keys.ToArray())
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' The selected item is the resource name itself, so its text is fetched again by that
        ' name.
        TextBox1.Text = My.Resources.ResourceManager.GetString(CStr(ComboBox1.SelectedItem), My.Resources.Culture)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        MsgBox("Оберіть код у списку, щоб побачити його текст.", MsgBoxStyle.Information, Me.Text)
    End Sub
End Class
