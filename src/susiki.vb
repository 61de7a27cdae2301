''' <summary>
''' The formula module: 数式 calculates the formula as the keypad writes it, 作図文字 turns it into
''' the drawing's MText codes, and データ入力, 数式保存 and yomi work on Form1's default instance.
''' </summary>
Module susiki
    Private Const Fairu As String = "基本式ファイル (*.txt)|*.txt"
    Private Const Rad As Double = Math.PI / 180
    ' The formula being read, narrowed and without spaces, and the index of its next character.
    Private Moji As String
    Private Ichi As Integer

    Public Function 数式(ByVal Siki As String) As Double
        Moji = StrConv(Siki, VbStrConv.Narrow)
        For Each Kuhaku As String In {" ", vbCr, vbLf}
            Moji = Moji.Replace(Kuhaku, "")
        Next
        ' A subscript _(…) is a note for the drawing text only.
        Dim i As Integer = Moji.IndexOf("_(")
        Do While i >= 0
            Dim Owari As Integer = Tojiru(Moji, i + 1)
            If Owari < 0 Then Exit Do
            Moji = Moji.Remove(i, Owari - i + 1)
            i = Moji.IndexOf("_(")
        Loop
        Ichi = 0
        Try
            Dim Kotae As Double = Wa()
            If Ichi = Moji.Length Then Return Kotae
        Catch ex As FormatException
        End Try
        MsgBox("計算式が正しくありません。")
        Return Double.NaN
    End Function

    Private Function Wa() As Double
        Dim V As Double = Seki()
        Do
            If Kiru("+") Then
                V += Seki()
            ElseIf Kiru("-") Then
                V -= Seki()
            Else
                Return V
            End If
        Loop
    End Function

    Private Function Seki() As Double
        Dim V As Double = Fugou()
        Do
            If Kiru("×") Then
                V *= Fugou()
            ElseIf Kiru("÷") OrElse Kiru("/") Then
                V /= Fugou()
            ElseIf Tsugi("π√([{sct") Then
                ' 2π, 3(1+2), (1+2)(3+4): π, √, a function or a bracket right after a term multiplies.
                V *= Beki()
            Else
                Return V
            End If
        Loop
    End Function

    Private Function Fugou() As Double
        If Kiru("-") Then Return -Fugou()
        Return Beki()
    End Function

    Private Function Beki() As Double
        Dim V As Double = Kou()
        If Kiru("^") Then Return V ^ Beki()
        Return V
    End Function

    Private Function Kou() As Double
        Dim Kakko As Integer = If(Tsugi("([{"), "([{".IndexOf(Moji(Ichi)), -1)
        If Kakko >= 0 Then
            Ichi += 1
            Dim V As Double = Wa()
            If Not Kiru(")]}"(Kakko)) Then Throw New FormatException()
            Return V
        End If
        If Kiru("π") Then Return Math.PI
        If Kiru("√") Then Return Math.Sqrt(Kou())
        For Each Kansu As String In {"sin", "cos", "tan"}
            If Kiru(Kansu) Then
                ' Angles are in degrees, and so are the results of the inverse functions.
                Dim Gyaku As Boolean = Kiru("^(-1)")
                Dim V As Double = Kou()
                Select Case Kansu & Gyaku
                    Case "sinFalse" : Return Math.Sin(V * Rad)
                    Case "cosFalse" : Return Math.Cos(V * Rad)
                    Case "tanFalse" : Return Math.Tan(V * Rad)
                    Case "sinTrue" : Return Math.Asin(V) / Rad
                    Case "cosTrue" : Return Math.Acos(V) / Rad
                    Case Else : Return Math.Atan(V) / Rad
                End Select
            End If
        Next
        Dim Kazu As Double = Suuchi(True)
        ' 30°15'20": degrees with optional minutes and seconds, as the 60進 buttons write them.
        If Kiru("°") Then
            If Tsugi("0123456789.'") Then
                Kazu += Suuchi(False) / 60
                If Not Kiru("'") Then Throw New FormatException()
            End If
            If Tsugi("0123456789.""") Then
                Kazu += Suuchi(False) / 3600
                If Not Kiru("""") Then Throw New FormatException()
            End If
        End If
        Return Kazu
    End Function

    ' Reads a number with "." and grouping ","; an empty one is 0 unless Hissu asks for digits.
    Private Function Suuchi(ByVal Hissu As Boolean) As Double
        Dim Hajime As Integer = Ichi
        Do While Tsugi("0123456789.,")
            Ichi += 1
        Loop
        If Ichi = Hajime AndAlso Not Hissu Then Return 0
        Dim V As Double
        If Not Double.TryParse(Moji.Substring(Hajime, Ichi - Hajime).Replace(",", ""), Globalization.NumberStyles.AllowDecimalPoint, Globalization.CultureInfo.InvariantCulture, V) Then Throw New FormatException()
        Return V
    End Function

    ' True when the next character is one of Kouho.
    Private Function Tsugi(ByVal Kouho As String) As Boolean
        Return Ichi < Moji.Length AndAlso Kouho.IndexOf(Moji(Ichi)) >= 0
    End Function

    ' Steps over Kigou when the formula goes on with it.
    Private Function Kiru(ByVal Kigou As String) As Boolean
        If String.CompareOrdinal(Moji, Ichi, Kigou, 0, Kigou.Length) <> 0 Then Return False
        Ichi += Kigou.Length
        Return True
    End Function

    ' The index of the ")" that closes the "(" at Hajime, or -1 when it is not closed.
    Private Function Tojiru(ByVal S As String, ByVal Hajime As Integer) As Integer
        Dim Fukasa As Integer = 0
        For i As Integer = Hajime To S.Length - 1
            If S(i) = "("c Then Fukasa += 1
            If S(i) = ")"c Then Fukasa -= 1
            If Fukasa = 0 Then Return i
        Next
        Return -1
    End Function

    ''' <summary>
    ''' ^(x) becomes the MText superscript \Sx^; and _(x) the subscript \S^x;; all else stays.
    ''' </summary>
    Public Function 作図文字(ByVal Siki As String) As String
        Dim Kekka As String = ""
        Dim i As Integer = 0
        Do While i < Siki.Length
            Dim Owari As Integer = -1
            If "^_".Contains(Siki(i)) AndAlso i + 1 < Siki.Length AndAlso Siki(i + 1) = "("c Then Owari = Tojiru(Siki, i + 1)
            If Owari < 0 Then
                Kekka &= Siki(i)
                i += 1
            Else
                Dim Naka As String = Siki.Substring(i + 2, Owari - i - 2)
                Kekka &= If(Siki(i) = "^"c, "\S" & Naka & "^;", "\S^" & Naka & ";")
                i = Owari + 1
            End If
        Loop
        Return Kekka
    End Function

    ''' <summary>
    ''' The basic formula with each variable Ａ…Ｊ replaced by its data box goes into the calculation
    ''' formula; a variable whose box is empty stays.
    ''' </summary>
    Public Sub データ入力()
        Dim Siki As String = Form1.Text13.Text
        For i As Integer = 0 To 9
            If Form1.Text14(i).Text <> "" Then Siki = Siki.Replace(ChrW(AscW("Ａ") + i), Form1.Text14(i).Text)
        Next
        Form1.Text1.Text = Siki
    End Sub

    Private Function Meisho() As TextBox()
        With Form1
            Return {._Text23_0, ._Text23_1, ._Text23_2, ._Text23_3, ._Text23_4, ._Text23_5, ._Text23_6, ._Text23_7, ._Text23_8, ._Text23_9}
        End With
    End Function

    ''' <summary>
    ''' Writes the unit, the ten names and then the basic formula, one to a line.
    ''' </summary>
    Public Sub 数式保存()
        With Form1.CommonDialog1Save
            .Filter = Fairu
            If .ShowDialog() <> DialogResult.OK Then Exit Sub
            Dim Gyou As New List(Of String) From {Form1.Combo2.Text}
            For Each Namae As TextBox In Meisho()
                Gyou.Add(Namae.Text)
            Next
            Gyou.Add(Form1.Text13.Text)
            System.IO.File.WriteAllLines(.FileName, Gyou, Text.Encoding.UTF8)
            Form1.Label9.Text = IO.Path.GetFileName(.FileName)
        End With
    End Sub

    Public Sub yomi()
        With Form1.CommonDialog1Open
            .Filter = Fairu
            If .ShowDialog() <> DialogResult.OK Then Exit Sub
            Dim Gyou() As String = System.IO.File.ReadAllLines(.FileName, Text.Encoding.UTF8)
            If Gyou.Length < 11 Then
                MsgBox("基本式ファイルではありません。")
                Exit Sub
            End If
            Form1.Combo2.Text = Gyou(0)
            Dim Namae() As TextBox = Meisho()
            For i As Integer = 0 To 9
                Namae(i).Text = Gyou(i + 1)
            Next
            Form1.Text13.Text = String.Join(vbCrLf, Gyou, 11, Gyou.Length - 11)
            Form1.Label9.Text = IO.Path.GetFileName(.FileName)
        End With
    End Sub
End Module
