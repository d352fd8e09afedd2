''' <summary>
''' Shows the form so Load runs, then checks the panel layout and the effect of clicking radicals.
''' The first test checks the control count and the order of texts from "1画" to "龠". The second
''' clicks links through a reflection helper and checks that SharedState and both top labels follow
''' the latest pick.
''' </summary>
Public Class FrmBushouchaziTests

    '見出しの後にその画数の部首が並ぶ。Load は表示したときに走る。
    <Fact>
    Public Sub ShownWindowHoldsHeadingsAndRadicalsInOrder()
        Using form As New frmBushouchazi()
            form.Show()
            Dim texts = form.Panel2.Controls.Cast(Of Control)().Select(Function(c) c.Text).ToList()
            Dim links = form.Panel2.Controls.OfType(Of LinkLabel)().ToList()
            Assert.Equal(214, links.Count)
            ' There are 17 headings and 214 radicals, so 231 texts; indexes 229 and 230 hold the
            ' last heading and its only radical.
            Assert.Equal(231, texts.Count)
            Assert.Equal("1画", texts(0))
            Assert.Equal("一", texts(1))
            Assert.Same(form.LinkLabel1, links(0))
            ' Before 口 come 6 one-stroke and 23 two-stroke radicals, so it is link 30, and its
            ' heading is the third, Label5.
            Assert.Equal("口", form.LinkLabel30.Text)
            Assert.Equal("3画", form.Label5.Text)
            Assert.True(texts.IndexOf("3画") < texts.IndexOf("口"))
            Assert.True(texts.IndexOf("口") < texts.IndexOf("4画"))
            Assert.Equal("17画", texts(229))
            Assert.Equal("龠", texts(230))
            Assert.Same(form.LinkLabel214, links(213))
        End Using
    End Sub

    '部首を続けて二度選ぶと、二度目の選択が一度目を置き換える。
    <Fact>
    Public Sub PickingRadicalsFillsSharedStateAndTopLabels()
        Using form As New frmBushouchazi()
            form.Show()
            Assert.Equal("", form.Label1.Text)
            Assert.Equal("", form.Label2.Text)
            Click(form.LinkLabel30)
            Assert.Equal(New String() {"3画", "口", "3画", "口"}, {SharedState.LabelText, SharedState.ValueText, form.Label1.Text, form.Label2.Text})
            Assert.Equal(1S, SharedState.StatusCode)
            Click(form.LinkLabel1)
            Assert.Equal(New String() {"1画", "一", "1画", "一"}, {SharedState.LabelText, SharedState.ValueText, form.Label1.Text, form.Label2.Text})
            Assert.True(form.Visible)
        End Using
    End Sub

    Private Shared Sub Click(ByVal link As LinkLabel)
        ' OnLinkClicked is not public, so reflection finds it; invoking it raises LinkClicked as a
        ' real click would.
        Dim onLinkClicked = GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        onLinkClicked.Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

End Class
