Public Class Form5Tests

    <Fact>
    Public Sub EachBoxShowsItsOwnMessageWhenTickedAndUnticked()
        Dim help = Mult_TV.My.MyProject.Forms.Form5
        help.Show()
        Dim boxes = {help.CheckBox1, help.CheckBox2, help.CheckBox3, help.CheckBox4, help.CheckBox5}
        Dim expected = {"O Programa funciona corretamente só que o conteúdo não aparece",
                        " Quando escolher uma categoria e um canal, é aberto as propagandas",
                        "Mult-TV pede aos Usuários uma coneção de no minimo de 500 kps.",
                        "O problema disso é com sua maquina",
                        "Os Limites 72 minutos são colocados pelos servidores"}
        Dim messages As New List(Of String)
        For i = 0 To boxes.Length - 1
            Dim box = boxes(i)
            Dim ticked = Shown(Sub() box.Checked = True)
            Assert.Single(ticked)
            Assert.StartsWith(expected(i), ticked(0))
            Assert.Equal(boxes.Select(Function(other, n) n <= i), boxes.Select(Function(other) other.Checked))
            messages.Add(ticked(0))
        Next
        For i = 0 To boxes.Length - 1
            Dim box = boxes(i)
            Assert.Equal({messages(i)}, Shown(Sub() box.Checked = False))
            Assert.Equal(boxes.Select(Function(other, n) n > i), boxes.Select(Function(other) other.Checked))
        Next
    End Sub
End Class
