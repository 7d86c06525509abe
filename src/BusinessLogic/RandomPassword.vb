Imports System.Security.Cryptography

Namespace Passwordstate

    ''' <summary>Generates passwords from a generator's options.</summary>
    Public Class RandomPassword
        Private Const LowerCase As String = "abcdefghijklmnopqrstuvwxyz"
        Private Const UpperCase As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
        Private Const Numerals As String = "0123456789"
        ''' <summary>Characters easily mistaken for one another, left out unless asked for.</summary>
        Private Const Ambiguous As String = "Il1|O0o`'"""

        ''' <summary>
        ''' A new password. With GeneratePattern, the Pattern is followed one character at a time:
        ''' "u" an upper case letter, "l" a lower case letter, "n" a numeral, "s" a special
        ''' character, "b" a bracket, "\" takes the next character literally, and any other
        ''' character stands for itself. Otherwise the password is random characters (length
        ''' between MinLength and MaxLength, at least one of each chosen kind, mostly letters with
        ''' HigherAlphaRatio) and/or NumberOfWords words from the word list (each at most
        ''' MaximumWordLength long, joined by SeparateWordsWith), the words placed before the
        ''' characters when PrefixAppendWords is "Prefix" and after them otherwise. Excluded
        ''' characters are never used.
        ''' </summary>
        Public Shared Function Generate(ByVal IncludeAlphaSpecial As Boolean, ByVal IncludeWordPhrases As Boolean, ByVal MinLength As Integer, ByVal MaxLength As Integer,
                                        ByVal LowerCaseChars As Boolean, ByVal UpperCaseChars As Boolean, ByVal NumberChars As Boolean, ByVal HigherAlphaRatio As Boolean,
                                        ByVal AmbiguousChars As Boolean, ByVal SpecialChars As Boolean, ByVal SpecialCharsText As String, ByVal BracketChars As Boolean,
                                        ByVal BracketCharsText As String, ByVal NumberOfWords As Integer, ByVal MaximumWordLength As Integer, ByVal PrefixAppendWords As String,
                                        ByVal SeparateWordsWith As String, ByVal PasswordListID As Integer, ByVal ExcludeChars As String, ByVal GeneratePattern As Boolean,
                                        ByVal Pattern As String) As String
            Dim allowed As Func(Of String, String) = Function(chars) New String(chars.Where(Function(c) ExcludeChars.IndexOf(c) < 0 AndAlso (AmbiguousChars OrElse Ambiguous.IndexOf(c) < 0)).ToArray())
            Dim lower As String = allowed(LowerCase), upper As String = allowed(UpperCase), numbers As String = allowed(Numerals)
            Dim special As String = allowed(SpecialCharsText), brackets As String = allowed(BracketCharsText)

            If GeneratePattern Then
                Dim result As New Text.StringBuilder
                Dim i As Integer = 0
                While i < Pattern.Length
                    Dim c As Char = Pattern(i)
                    Select Case c
                        Case "u"c : result.Append(Pick(upper))
                        Case "l"c : result.Append(Pick(lower))
                        Case "n"c : result.Append(Pick(numbers))
                        Case "s"c : result.Append(Pick(special))
                        Case "b"c : result.Append(Pick(brackets))
                        Case "\"c
                            i += 1
                            If i < Pattern.Length Then result.Append(Pattern(i))
                        Case Else : result.Append(c)
                    End Select
                    i += 1
                End While
                Return result.ToString()
            End If

            Dim characters As String = ""
            If IncludeAlphaSpecial Then
                Dim kinds As String() = {If(LowerCaseChars, lower, ""), If(UpperCaseChars, upper, ""), If(NumberChars, numbers, ""), If(SpecialChars, special, ""), If(BracketChars, brackets, "")}
                Dim letters As String = kinds(0) & kinds(1)
                Dim others As String = kinds(2) & kinds(3) & kinds(4)
                Dim length As Integer = RandomNumber(Math.Min(MinLength, MaxLength), Math.Max(MinLength, MaxLength))
                Dim chosen As New List(Of Char)
                For Each kind As String In kinds
                    If kind <> "" AndAlso chosen.Count < length Then chosen.Add(Pick(kind))
                Next
                While chosen.Count < length AndAlso (letters & others) <> ""
                    ' With the higher alpha ratio, three in four of the remaining characters are letters.
                    If letters <> "" AndAlso (others = "" OrElse (HigherAlphaRatio AndAlso RandomNumber(0, 3) > 0)) Then
                        chosen.Add(Pick(letters))
                    Else
                        chosen.Add(Pick(letters & others))
                    End If
                End While
                characters = New String(chosen.OrderBy(Function(c) RandomNumber(0, Integer.MaxValue - 1)).ToArray())
            End If

            If Not IncludeWordPhrases OrElse NumberOfWords <= 0 Then Return characters
            Dim words As List(Of String) = Common.QueryDataTable("SELECT Word FROM [WordList] WHERE LEN(Word) <= @MaximumWordLength", "@MaximumWordLength", MaximumWordLength).
                Rows.Cast(Of DataRow)().Select(Function(r) r("Word").ToString()).Where(Function(w) w.All(Function(c) ExcludeChars.IndexOf(c) < 0)).ToList()
            If words.Count = 0 Then Return characters
            Dim phrase As String = String.Join(SeparateWordsWith, Enumerable.Range(0, NumberOfWords).Select(Function(n) words(RandomNumber(0, words.Count - 1))))
            If characters = "" Then Return phrase
            Return If(PrefixAppendWords = "Prefix", phrase & SeparateWordsWith & characters, characters & SeparateWordsWith & phrase)
        End Function

        Private Shared Function Pick(ByVal chars As String) As Char
            If chars = "" Then Return Nothing
            Return chars(RandomNumber(0, chars.Length - 1))
        End Function

        ''' <summary>A cryptographically random whole number from Low to High inclusive.</summary>
        Private Shared Function RandomNumber(ByVal Low As Integer, ByVal High As Integer) As Integer
            Dim bytes(3) As Byte
            Using rng As New RNGCryptoServiceProvider()
                rng.GetBytes(bytes)
            End Using
            Return Low + CInt(BitConverter.ToUInt32(bytes, 0) Mod CUInt(High - Low + 1))
        End Function

    End Class

End Namespace
