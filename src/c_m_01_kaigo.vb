''' <summary>
''' Routes a numeric code to the answer function for one exam year and returns its result, with a
''' year-and-question label added when com is 8. The part of mm above the last three digits picks
''' the year (103 to 112 for 2003 to 2012), and the last three digits must be 1 to 60. Years 2010 to
''' 2012 go to c_m_04_kaigo, and earlier years go to c_02_Sien_kaigo. The four public fields are not
''' read or written here.
''' </summary>
Module c_m_01_kaigo

    Public Siken_no As Long
    Public Siken_naiyo As String
    Public Siken_Kotae As String
    Public Siken_Kubun As String


    Public Function c_03_kaigo(com As Long, mm As Long, St As String) As String
        ' Stays "?" when mm matches no range, for example 112061 or 102005.
        Dim kotae As String = "?"
        Dim r_Kotae As String

        ' Ranges are tested from the newest year down. They cannot overlap, so the order does not
        ' change the result.
        If 112001 <= mm And mm <= 112060 Then
            ' For com 8 the callee is called with 2 instead, and its result is wrapped in a label.
            ' For mm = 112015 the label is "2012年 15 問 " followed by the answer. Str adds the
            ' space before 15 because it pads positive numbers.
            If com = 8 Then
                r_Kotae = c_m_04_kaigo.c_2012_kaigo_sien(2, mm, St)
                kotae = "2012年" & Str(mm Mod 1000) & " 問 " & r_Kotae
            Else
                ' Every com other than 8 is passed to the callee unchanged, and the callee's
                ' result is returned as is.
                kotae = c_m_04_kaigo.c_2012_kaigo_sien(com, mm, St)
            End If
        ElseIf 111001 <= mm And mm <= 111060 Then
            If com = 8 Then
                r_Kotae = c_m_04_kaigo.c_2011_kaigo_sien(2, mm, St)
                kotae = "2011年" & Str(mm Mod 1000) & " 問 " & r_Kotae
            Else
                kotae = c_m_04_kaigo.c_2011_kaigo_sien(com, mm, St)
            End If
        ElseIf 110001 <= mm And mm <= 110060 Then
            If com = 8 Then
                r_Kotae = c_m_04_kaigo.c_2010_kaigo_sien(2, mm, St)
                kotae = "2010年" & Str(mm Mod 1000) & " 問 " & r_Kotae
            Else
                kotae = c_m_04_kaigo.c_2010_kaigo_sien(com, mm, St)
            End If
        ElseIf 109001 <= mm And mm <= 109060 Then
            If com = 8 Then
                ' From 2009 back, the handlers live in c_02_Sien_kaigo instead of c_m_04_kaigo.
                r_Kotae = c_02_Sien_kaigo.c_2009_kaigo_sien(2, mm, St)
                kotae = "2009年" & Str(mm Mod 1000) & " 問 " & r_Kotae
            Else
                kotae = c_02_Sien_kaigo.c_2009_kaigo_sien(com, mm, St)
            End If
        ElseIf 108001 <= mm And mm <= 108060 Then
            If com = 8 Then
                r_Kotae = c_02_Sien_kaigo.c_2008_kaigo_sien(2, mm, St)
                kotae = "2008年" & Str(mm Mod 1000) & " 問 " & r_Kotae
            Else
                kotae = c_02_Sien_kaigo.c_2008_kaigo_sien(com, mm, St)
            End If

        ElseIf 107001 <= mm And mm <= 107060 Then
            If com = 8 Then
                r_Kotae = c_02_Sien_kaigo.c_2007_kaigo_sien(2, mm, St)
                kotae = "2007年" & Str(mm Mod 1000) & " 問 " & r_Kotae
            Else
                kotae = c_02_Sien_kaigo.c_2007_kaigo_sien(com, mm, St)
            End If

        ElseIf 106001 <= mm And mm <= 106060 Then
            If com = 8 Then
                r_Kotae = c_02_Sien_kaigo.c_2006_kaigo_sien(2, mm, St)
                kotae = "2006年" & Str(mm Mod 1000) & " 問 " & r_Kotae
            Else
                kotae = c_02_Sien_kaigo.c_2006_kaigo_sien(com, mm, St)
            End If

        ElseIf 105001 <= mm And mm <= 105060 Then
            If com = 8 Then
                r_Kotae = c_02_Sien_kaigo.c_2005_kaigo_sien(2, mm, St)
                kotae = "2005年" & Str(mm Mod 1000) & " 問 " & r_Kotae
            Else
                kotae = c_02_Sien_kaigo.c_2005_kaigo_sien(com, mm, St)
            End If

        ElseIf 104001 <= mm And mm <= 104060 Then
            If com = 8 Then
                r_Kotae = c_02_Sien_kaigo.c_2004_kaigo_sien(2, mm, St)
                kotae = "2004年" & Str(mm Mod 1000) & " 問 " & r_Kotae
            Else
                kotae = c_02_Sien_kaigo.c_2004_kaigo_sien(com, mm, St)
            End If

        ElseIf 103001 <= mm And mm <= 103060 Then
            If com = 8 Then
                r_Kotae = c_02_Sien_kaigo.c_2003_kaigo_sien(2, mm, St)
                kotae = "2003年" & Str(mm Mod 1000) & " 問 " & r_Kotae
            Else
                kotae = c_02_Sien_kaigo.c_2003_kaigo_sien(com, mm, St)
            End If


        End If
        Return kotae

    End Function


    'Module end
End Module
