''' <summary>
''' Builds a stroke-count index of the radicals in Panel2 when the form loads, and reports the
''' radical the user clicks. Load splits the radical string into stroke groups. It walks the panel's
''' controls in order, giving each heading its stroke count and each link one radical, with that
''' heading's text in its Tag. A click copies the Tag and the radical into SharedState, sets
''' StatusCode to 1, and shows both in Label1 and Label2.
''' </summary>
Public Class frmBushouchazi

    '康熙部首 214 字。画数 (1画～17画) ごとに空白で区切る。
    Private Const Radicals As String = "一丨丶丿乙亅 二亠人儿入八冂冖冫几凵刀力勹匕匚匸十卜卩厂厶又 口囗土士夂夊夕大女子宀寸小尢尸屮山巛工己巾干幺广廴廾弋弓彐彡彳 心戈戶手支攴文斗斤方无日曰月木欠止歹殳毋比毛氏气水火爪父爻爿片牙牛犬 玄玉瓜瓦甘生用田疋疒癶白皮皿目矛矢石示禸禾穴立 竹米糸缶网羊羽老而耒耳聿肉臣自至臼舌舛舟艮色艸虍虫血行衣襾 見角言谷豆豕豸貝赤走足身車辛辰辵邑酉釆里 金長門阜隶隹雨靑非 面革韋韭音頁風飛食首香 馬骨高髟鬥鬯鬲鬼 魚鳥鹵鹿麥麻 黃黍黑黹 黽鼎鼓鼠 鼻齊 齒 龍龜 龠"

    'Panel2 には見出し (Label3～Label19) とその画数の部首 (LinkLabel1～LinkLabel214) が順に入っている。
    Private Sub frmBushouchazi_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Each character gets a square cell whose side is the font height plus 10 pixels of
        ' spacing.
        Dim cell As Integer = Panel2.Font.Height + 10
        ' A link whose x passes this limit wraps, so one cell and a vertical scrollbar's width
        ' stay free at the right edge.
        Dim right As Integer = Panel2.ClientSize.Width - SystemInformation.VerticalScrollBarWidth - cell
        Dim index As Integer = 0
        Dim strokes As Integer = 0
        Dim x As Integer
        Dim y As Integer = 4
        For Each group As String In Radicals.Split(" "c)
            strokes += 1
            ' A single index runs over headings and links alike, so the panel's control order must
            ' match the string exactly.
            Dim heading As Control = Panel2.Controls(index)
            index += 1
            heading.Text = strokes & "画"
            heading.AutoSize = True
            heading.Location = New Point(4, y)
            x = 4
            y += cell
            For Each radical As Char In group
                ' Wrapping is checked before a link is placed, so a group's first radical always
                ' sits on the row just below its heading.
                If x > right Then
                    x = 4
                    y += cell
                End If
                Dim link As LinkLabel = Panel2.Controls(index)
                index += 1
                link.Text = radical
                link.AutoSize = True
                link.Location = New Point(x, y)
                link.Tag = heading.Text
                AddHandler link.LinkClicked, AddressOf Radical_LinkClicked
                x += cell
            Next
            y += cell + 4
        Next
    End Sub

    '選んだ部首とその画数を SharedState に入れ、窓の上に出す。
    Private Sub Radical_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs)
        SharedState.LabelText = sender.Tag
        SharedState.ValueText = sender.Text
        SharedState.StatusCode = 1
        Label1.Text = SharedState.LabelText
        Label2.Text = SharedState.ValueText
    End Sub

End Class
