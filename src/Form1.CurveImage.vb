' Shows a curve picture in PictureBox6 chosen from three inputs: a group of OPCION_ Boolean flags,
' the standard family text in ComboBox1 and the curve name in ComboBox2. Option Compare Text makes
' every = comparison below case-insensitive, so "ansi" and "ANSI" reach the same branch, while
' spaces and punctuation must still match exactly. The flags and ComboBox1 must already hold their
' values when ComboBox2 changes, because that change is what triggers the lookup. When no test
' matches, PictureBox6 keeps whatever image it held before.
Option Compare Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs on each ComboBox2 selection change; a change to ComboBox1 or to a flag alone does not
    ''' call it in this file, so the picture can lag until the curve list changes again. Every test
    ''' is a separate If rather than ElseIf, so all of them are evaluated each time. If two flags
    ''' were True at once and shared a text pair, the later block's assignment is the one left in
    ''' PictureBox6. VB's And evaluates all three operands with no short-circuit.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged

        'SIEMENS-ANSI
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "NORMAL INVERSA" Then
            ' Worked case: with this group's flag True, ComboBox1 "ANSI" and ComboBox2 "normal
            ' inversa" match here because of text comparison. The later ANSI "NORMAL INVERSA" test
            ' overrides this image just when its own flag is also True.
            PictureBox6.Image = My.Resources.Resources.SIEMENS_ANSI_NORM_INVERSA
        End If
        ' Each curve text must equal ComboBox2's item text character for character, apart from
        ' case. A spelling change in the list stops the picture from updating, with no error.
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA CORTA" Then
            PictureBox6.Image = My.Resources.Resources.SIEMENS_ANSI_INVERSA_CORTA_new
        End If
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA LARGA" Then
            PictureBox6.Image = My.Resources.Resources.SIEMENS_ANSI_INVERSA_LARGA_new
        End If


        ' The abbreviated "MODERAD." text, period included, is what gets compared. The same pair
        ' appears again under another flag further down, with its own image.
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MODERAD. INVERSA" Then
            PictureBox6.Image = My.Resources.Resources.SIEMENS_ANSI_MODERADA_INVERSA_new
        End If


        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MUY INVERSA" Then
            PictureBox6.Image = My.Resources.Resources.SIEMENS_ANSI_MUY_INVERSA_new
        End If
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
            PictureBox6.Image = My.Resources.Resources.SIEMENS_ANSI_EXT_INVERSA_new
        End If
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA DEFINIDA" Then
            PictureBox6.Image = My.Resources.Resources.SIEMENS_ANSI_INVERSA_DEFINIDA_new
        End If

        'SIEMENS-IEC
        If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "NORMAL INVERSA" Then
            ' This IEC group uses the same flag as the ANSI group above, so a curve name such as
            ' "NORMAL INVERSA" gives a different image depending on ComboBox1.
            PictureBox6.Image = My.Resources.Resources.SIEMENS_IEC_NORM_INVERSA_new
        End If
        If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA CORTA" Then
            PictureBox6.Image = My.Resources.Resources.SIEMENS_IEC_INVERSA_CORTA_new
        End If
        If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
            PictureBox6.Image = My.Resources.Resources.SIEMENS_IEC_EXT_INVERSA_new
        End If
        ' This is the last test for this flag. A pair it does not list, such as "IEC" with "MUY
        ' INVERSA", leaves the image unchanged while only this flag is True.
        If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA LARGA" Then
            PictureBox6.Image = My.Resources.Resources.SIEMENS_IEC_INVERSA_LARGA_new1
        End If


        'SCHNEIDER-IEEE
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEEE" And ComboBox2.Text = "INVERSA MODERADA" Then
            ' ComboBox1 "IEEE" is tested in this group alone, so that family text yields a picture
            ' only when this group's flag is True.
            PictureBox6.Image = My.Resources.Resources.SCHNEIDER_IEEE_INVERSA_MODERADA
        End If

        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEEE" And ComboBox2.Text = "MUY INVERSA" Then
            PictureBox6.Image = My.Resources.Resources.SCHNEIDER_IEEE_MUY_INVERSA
        End If
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEEE" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
            PictureBox6.Image = My.Resources.Resources.SCHNEIDER_IEEE_EXTREMADAMENTE_INVERSA
        End If

        'SCHNEIDER-IEC
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA/A" Then
            ' Curve texts in this IEC group carry a suffix such as "/A". A plain "INVERSA" with
            ' "IEC" matches no test under this flag.
            PictureBox6.Image = My.Resources.Resources.SCHNEIDER_IEC_INVERSA_A
        End If

        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "MUY INVERSA/B" Then
            PictureBox6.Image = My.Resources.Resources.SCHNEIDER_IEC_MUY_INVERSA_B
        End If

        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA/C" Then
            PictureBox6.Image = My.Resources.Resources.SCHNEIDER_IEC_EXTREMADAMENTE_INVERSA_C
        End If

        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA LARGA/B" Then
            PictureBox6.Image = My.Resources.Resources.SCHNEIDER_IEC_INVERSA_LARGA_B
        End If

        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "ULTRA INVERSA" Then
            PictureBox6.Image = My.Resources.Resources.SCHNEIDER_IEC_ULTRA_INVERSA
        End If

        'SCHNEIDER-IAC
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IAC" And ComboBox2.Text = "INVERSA" Then
            ' The "IAC" family text appears in no other group, so these three curve texts change
            ' nothing when a different flag is set.
            PictureBox6.Image = My.Resources.Resources.SCHNEIDER_IAC_INVERSA1
        End If
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IAC" And ComboBox2.Text = "MUY INVERSA" Then
            PictureBox6.Image = My.Resources.Resources.SCHNEIDER_IAC_MUY_INVERSA1
        End If
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IAC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
            PictureBox6.Image = My.Resources.Resources.SCHNEIDER_IAC_EXTREMADAMENTE_INVERSA1
        End If


        'SEL-US
        If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U1-MODERAD. INVERSA" Then
            ' This group compares ComboBox1 with "Curvas US", which is written in mixed case but
            ' matched case-insensitively. Its curve texts carry a code prefix such as "U1-".
            PictureBox6.Image = My.Resources.Resources.SEL_US_U1_MODERADA_INVERSA
        End If
        If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U2-INVERSA" Then
            PictureBox6.Image = My.Resources.Resources.SEL_US_U2_INVERSA
        End If
        If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U3-MUY INVERSA" Then
            PictureBox6.Image = My.Resources.Resources.SEL_US_U3_MUY_INVERSA
        End If
        If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U4-EXTREM. INVERSA" Then
            PictureBox6.Image = My.Resources.Resources.SEL_US_U4_EXTREMADAMENTE_INVERSA
        End If
        If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U5-CORTO TIEMPO INVERSA" Then
            PictureBox6.Image = My.Resources.Resources.SEL_US_U5_CORTO_TIEMPO_INVERSA
        End If

        'SEL-IEC
        If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C1-ESTANDARD INVERSA" Then
            PictureBox6.Image = My.Resources.Resources.SEL_IEC_C1_ESTANDARD_INVERSA
        End If
        ' Worked case: with this group's flag True, ComboBox1 "IEC" and ComboBox2 "C2-MUY INVERSA"
        ' pass this test. The IEC tests of the other groups fail on their flag or on the prefixed
        ' text, so this resource is the image PictureBox6 ends with.
        If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C2-MUY INVERSA" Then
            PictureBox6.Image = My.Resources.Resources.SEL_IEC_C2_MUY_INVERSA
        End If
        If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C3-EXTREM. INVERSA" Then
            PictureBox6.Image = My.Resources.Resources.SEL_IEC_C3_EXTREMADAMENTE_INVERSA
        End If
        If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C4-LARGO TIEMPO INVERSA" Then
            PictureBox6.Image = My.Resources.Resources.SEL_IEC_C4_LARGO_TIEMPO_INVERSA
        End If
        If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C5-CORTO TIEMPO INVERSA" Then
            PictureBox6.Image = My.Resources.Resources.SEL_IEC_C5_CORTO_TIEMPO_INVERSA
        End If


        'ABB-ANSI
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
            ' ANSI curve texts such as "MUY INVERSA" and "EXTREMADAMENTE INVERSA" also appear in
            ' the first group and the last group, so only the flag separates the three images.
            PictureBox6.Image = My.Resources.Resources.ABB_ANSI_EXTREMADAMENTE_INVERSA
        End If
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MUY INVERSA" Then
            PictureBox6.Image = My.Resources.Resources.ABB_ANSI_MUY_INVERSA
        End If
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA" Then
            PictureBox6.Image = My.Resources.Resources.ABB_ANSI_INVERSA
        End If
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "CORTO TIEMPO INVERSA" Then
            PictureBox6.Image = My.Resources.Resources.ABB_ANSI_CORTO_TIEMPO_INVERSA
        End If
        ' This text uses "EXTREM" without a period, unlike the "EXTREM." used in another group. It
        ' must stay exactly as written to match the list item.
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "CORTO TIEMPO EXTREM INVERSA" Then
            PictureBox6.Image = My.Resources.Resources.ABB_ANSI_CORTO_TIEMPO_EXTREMDAMENTE_INVERSA
        End If
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "LARGO TIEMPO MUY INVERSA" Then
            PictureBox6.Image = My.Resources.Resources.ABB_ANSI_LARGO_TIEMPO_MUY_INVERSA
        End If
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "LARGO TIEMPO EXTREM INVERSA" Then
            PictureBox6.Image = My.Resources.Resources.ABB_ANSI_LARGO_TIEMPO_EXTREMDAMENTE_INVERSA
        End If
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "LARGO TIEMPO INVERSA" Then
            PictureBox6.Image = My.Resources.Resources.ABB_ANSI_LARGO_TIEMPO_INVERSA
        End If

        'ABB-IEC
        If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
            ' With "IEC", "EXTREMADAMENTE INVERSA" is also tested in the first group, so which
            ' image appears depends on which flag is True.
            PictureBox6.Image = My.Resources.Resources.ABB_IEC_EXTREMADAMENTE_INVERSA
        End If
        If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "MUY INVERSA" Then
            PictureBox6.Image = My.Resources.Resources.ABB_IEC_MUY_INVERSA
        End If
        If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA" Then
            PictureBox6.Image = My.Resources.Resources.ABB_IEC_INVERSA
        End If
        If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "LARGO TIEMPO INVERSA" Then
            PictureBox6.Image = My.Resources.Resources.ABB_IEC_LARGO_TIEMPO_INVERSA
        End If


        'MULTILIN-ANSI
        If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
            ' These are the last groups in the handler. If more than one flag were True, an ANSI
            ' text such as "MUY INVERSA" would match here after the earlier groups, and this later
            ' assignment would be the image shown.
            PictureBox6.Image = My.Resources.Resources.MULTILIN_ANSI_EXTREMADAMENTE_INVERSA
        End If
        If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MUY INVERSA" Then
            PictureBox6.Image = My.Resources.Resources.MULTILIN_ANSI_MUY_INVERSA
        End If
        If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "NORMAL INVERSA" Then
            PictureBox6.Image = My.Resources.Resources.MULTILIN_ANSI_NORMAL_INVERSA
        End If
        If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MODERAD. INVERSA" Then
            PictureBox6.Image = My.Resources.Resources.MULTILIN_ANSI_MODERADAMENTE_INVERSA
        End If

        'MULTILIN-IEC
        If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "CURVA A" Then
            ' Among the IEC curve texts, "CURVA A" to "CURVA C" belong to this group alone.
            PictureBox6.Image = My.Resources.Resources.MULTILIN_IEC_CURVA_A
        End If
        If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "CURVA B" Then
            PictureBox6.Image = My.Resources.Resources.MULTILIN_IEC_CURVA_B
        End If
        If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "CURVA C" Then
            PictureBox6.Image = My.Resources.Resources.MULTILIN_IEC_CURVA_C
        End If
        If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA CORTA" Then
            ' With "IEC", "INVERSA CORTA" is also tested in the first group, so the flag decides
            ' between the two images. This is the final test, and the handler sets no default
            ' image afterwards.
            PictureBox6.Image = My.Resources.Resources.MULTILIN_IEC_INVERSA_CORTA
        End If

    End Sub


End Class
