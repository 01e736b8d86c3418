''' <summary>
''' The technical data of the info panels of FrmJavab and FrmJavabEN, read from ModelInf.txt beside
''' the program: one line per equipment kind and model code, with the values in the order of the
''' panel's columns (the file's head describes the layout).
''' </summary>
Module ModelInf

    ' The labels of row # of each panel, in the order of the values on a line. The evaporator inlet
    ' of row 1 is LblEin.
    Private ReadOnly Columns As New Dictionary(Of String, String()) From {
        {"E", {"LblET#", "LblEH#", "Lbli#", "LblEFP#", "LblDV#", "LblDP#", "LblEV#", "LblEW#", "LblEin#", "LblEout#"}},
        {"C", {"LblMF#", "LblFPC#", "LblFV#", "LblCi#", "LblCV#", "LblCW#", "LblCin#", "LblCout#"}},
        {"W", {"LblOft#", "LblDebi#", "LblAb#", "LblTakh#", "LblRefO#", "LblRefi#", "LblRot#", "LblW#"}}}

    ''' <summary>
    ''' Writes the data of the model whose code is <paramref name="code"/> into row
    ''' <paramref name="row"/> of the panel that the form's BackColor picks, as BtnInf_Click does:
    ''' E for the evaporators, C for the air-cooled and W for the water-cooled condensers. A code
    ''' with no line changes nothing.
    ''' </summary>
    Sub Fill(ByVal form As Form, ByVal code As Integer, ByVal row As Integer)
        Dim kind As String = "W"
        If form.BackColor = Color.LightGoldenrodYellow Then
            kind = "E"
        ElseIf form.BackColor = Color.FromArgb(234, 226, 235) Then
            kind = "C"
        End If
        For Each line As String In IO.File.ReadAllLines(IO.Path.Combine(Application.StartupPath, "ModelInf.txt"))
            Dim values() As String = line.Split(";"c)
            If values(0).Trim() <> kind OrElse values.Length <> Columns(kind).Length + 2 OrElse Val(values(1)) <> code Then Continue For
            For k As Integer = 0 To Columns(kind).Length - 1
                Dim name As String = Columns(kind)(k).Replace("#", If(row = 1 AndAlso Columns(kind)(k) = "LblEin#", "", CStr(row)))
                form.Controls.Find(name, True)(0).Text = values(k + 2).Trim()
            Next
        Next
    End Sub

End Module
