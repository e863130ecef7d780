''' <summary>
''' A user control that lets the user pick a color for each faction, showing each choice as a
''' colored box plus a text label drawn in that color. Clicking a "current" box opens the shared
''' FactionColorDialog through SetCurrentColor and, only on OK, copies the picked color into that
''' box and its text label. Clicking a "default" box copies that box's own BackColor into the
''' matching current pair, so the default swatches hold the listed values only once SetDefaultColors
''' has run. SetDefaultColors builds every default from an integer through ConvertIntToColor, and
''' ConvertColorToInt turns a color back into that integer form. Every handler and SetDefaultColors
''' write the same color to a box and to its text label, keeping each pair in step.
''' </summary>
Public Class ucFactionColors

#Region "Current Colors Box Click handlers"
    ''' <summary>
    ''' Each current-color handler follows this shape: SetCurrentColor shows the dialog modally, and
    ''' FactionColorDialog.Color is read only when the result is OK, so Cancel or closing the dialog
    ''' leaves both labels unchanged.
    ''' </summary>
    Private Sub lblCurrentColorPlayerFactionBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCurrentColorPlayerFactionBox.Click
        If SetCurrentColor() = DialogResult.OK Then
            ' The dialog is not preset from this box before it opens, so it starts on whatever
            ' color it held from the last pick, not on this faction's current color.
            lblCurrentColorPlayerFactionBox.BackColor = FactionColorDialog.Color
            lblCurrentColorPlayerFactionText.ForeColor = FactionColorDialog.Color
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the player faction handler; only the label pair that is written differs.
    ''' </summary>
    Private Sub lblCurrentColorPlayerSupportersBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCurrentColorPlayerSupportersBox.Click
        If SetCurrentColor() = DialogResult.OK Then
            lblCurrentColorPlayerSupportersBox.BackColor = FactionColorDialog.Color
            lblCurrentColorPlayerSupportersText.ForeColor = FactionColorDialog.Color
        End If
    End Sub

    Private Sub lblCurrentColorSwadiaBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCurrentColorSwadiaBox.Click
        If SetCurrentColor() = DialogResult.OK Then
            lblCurrentColorSwadiaBox.BackColor = FactionColorDialog.Color
            lblCurrentColorSwadiaText.ForeColor = FactionColorDialog.Color
        End If
    End Sub

    Private Sub lblCurrentColorVaegirsBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCurrentColorVaegirsBox.Click
        If SetCurrentColor() = DialogResult.OK Then
            lblCurrentColorVaegirsBox.BackColor = FactionColorDialog.Color
            lblCurrentColorVaegirsText.ForeColor = FactionColorDialog.Color
        End If
    End Sub

    Private Sub lblCurrentColorKhergitKhanateBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCurrentColorKhergitKhanateBox.Click
        If SetCurrentColor() = DialogResult.OK Then
            lblCurrentColorKhergitKhanateBox.BackColor = FactionColorDialog.Color
            lblCurrentColorKhergitKhanateText.ForeColor = FactionColorDialog.Color
        End If
    End Sub

    Private Sub lblCurrentColorNordsBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCurrentColorNordsBox.Click
        If SetCurrentColor() = DialogResult.OK Then
            lblCurrentColorNordsBox.BackColor = FactionColorDialog.Color
            lblCurrentColorNordsText.ForeColor = FactionColorDialog.Color
        End If
    End Sub

    Private Sub lblCurrentColorRhodoksBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCurrentColorRhodoksBox.Click
        If SetCurrentColor() = DialogResult.OK Then
            lblCurrentColorRhodoksBox.BackColor = FactionColorDialog.Color
            lblCurrentColorRhodoksText.ForeColor = FactionColorDialog.Color
        End If
    End Sub

    ''' <summary>
    ''' Sarranid Sultanate is edited here like the others, but it has just one default swatch to
    ''' restore from.
    ''' </summary>
    Private Sub lblCurrentColorSarranidSultanateBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCurrentColorSarranidSultanateBox.Click
        If SetCurrentColor() = DialogResult.OK Then
            lblCurrentColorSarranidSultanateBox.BackColor = FactionColorDialog.Color
            lblCurrentColorSarranidSultanateText.ForeColor = FactionColorDialog.Color
        End If
    End Sub

    Private Sub lblCurrentColorOutlawsBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCurrentColorOutlawsBox.Click
        If SetCurrentColor() = DialogResult.OK Then
            lblCurrentColorOutlawsBox.BackColor = FactionColorDialog.Color
            lblCurrentColorOutlawsText.ForeColor = FactionColorDialog.Color
        End If
    End Sub

    Private Sub lblCurrentColorDesertersBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCurrentColorDesertersBox.Click
        If SetCurrentColor() = DialogResult.OK Then
            lblCurrentColorDesertersBox.BackColor = FactionColorDialog.Color
            lblCurrentColorDesertersText.ForeColor = FactionColorDialog.Color
        End If
    End Sub

    Private Sub lblCurrentColorManhuntersBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCurrentColorManhuntersBox.Click
        If SetCurrentColor() = DialogResult.OK Then
            lblCurrentColorManhuntersBox.BackColor = FactionColorDialog.Color
            lblCurrentColorManhuntersText.ForeColor = FactionColorDialog.Color
        End If
    End Sub

#End Region

#Region "Public functions"
    ''' <summary>
    ''' Sets the default faction colors to those used in vanilla
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetDefaultColors()
        ' ConvertIntToColor(&HAAAAAA) reads the value as 0x00AAAAAA, giving R = G = B = 170 with
        ' alpha forced to 255, an opaque mid gray; both the box and its text get the identical
        ' value.
        lblDefaultColorPlayerFactionBox.BackColor = ConvertIntToColor(&HAAAAAA)
        lblDefaultColorPlayerFactionText.ForeColor = ConvertIntToColor(&HAAAAAA)

        ' &HFF4433 traces to R = 255, G = 68, B = 51, because Color.FromArgb(Integer) takes the
        ' second-highest byte as red, then green, then blue in the lowest byte.
        lblDefaultColorPlayerSupportersBox.BackColor = ConvertIntToColor(&HFF4433)
        lblDefaultColorPlayerSupportersText.ForeColor = ConvertIntToColor(&HFF4433)

        lblDefaultColorSwadiaBox.BackColor = ConvertIntToColor(&HEE7744)
        lblDefaultColorSwadiaText.ForeColor = ConvertIntToColor(&HEE7744)

        lblDefaultColorVaegirsBox.BackColor = ConvertIntToColor(&HCCBB99)
        lblDefaultColorVaegirsText.ForeColor = ConvertIntToColor(&HCCBB99)

        lblDefaultColorKhergitKhanateBox.BackColor = ConvertIntToColor(&HCC99FF)
        lblDefaultColorKhergitKhanateText.ForeColor = ConvertIntToColor(&HCC99FF)

        ' Each default value sits in the low three bytes with the top byte zero, so
        ' ConvertColorToInt on the resulting color gives back the same literal, e.g. &H33DDDD.
        lblDefaultColorNordsBox.BackColor = ConvertIntToColor(&H33DDDD)
        lblDefaultColorNordsText.ForeColor = ConvertIntToColor(&H33DDDD)

        lblDefaultColorRhodoksBox.BackColor = ConvertIntToColor(&H33DD33)
        lblDefaultColorRhodoksText.ForeColor = ConvertIntToColor(&H33DD33)

        lblDefaultColorSarranidSultanateBox.BackColor = ConvertIntToColor(&HDDDD33)
        lblDefaultColorSarranidSultanateText.ForeColor = ConvertIntToColor(&HDDDD33)

        ' Outlaws and Deserters share &H888888 here and in the second set, so their swatches look
        ' identical and either restores the same color.
        lblDefaultColorOutlawsBox.BackColor = ConvertIntToColor(&H888888)
        lblDefaultColorOutlawsText.ForeColor = ConvertIntToColor(&H888888)

        lblDefaultColorDesertersBox.BackColor = ConvertIntToColor(&H888888)
        lblDefaultColorDesertersText.ForeColor = ConvertIntToColor(&H888888)

        lblDefaultColorManhuntersBox.BackColor = ConvertIntToColor(&HAAAAAA)
        lblDefaultColorManhuntersText.ForeColor = ConvertIntToColor(&HAAAAAA)

        ' The second default set, on the controls ending in 2, gives some factions a different
        ' value from the first set (Vaegirs is &H33DD33 here against &HCCBB99 above). It has no
        ' Sarranid Sultanate pair, so it fills ten pairs against the first set's eleven.
        lblDefaultColorPlayerFactionBox2.BackColor = ConvertIntToColor(&HAAAAAA)
        lblDefaultColorPlayerFactionText2.ForeColor = ConvertIntToColor(&HAAAAAA)

        lblDefaultColorPlayerSupportersBox2.BackColor = ConvertIntToColor(&HAAAAAA)
        lblDefaultColorPlayerSupportersText2.ForeColor = ConvertIntToColor(&HAAAAAA)

        lblDefaultColorSwadiaBox2.BackColor = ConvertIntToColor(&HDD8844)
        lblDefaultColorSwadiaText2.ForeColor = ConvertIntToColor(&HDD8844)

        ' This value matches the first set's Rhodoks, and the second set's Rhodoks below takes the
        ' first set's Nords value, so a color alone does not identify its faction across the two
        ' sets.
        lblDefaultColorVaegirsBox2.BackColor = ConvertIntToColor(&H33DD33)
        lblDefaultColorVaegirsText2.ForeColor = ConvertIntToColor(&H33DD33)

        lblDefaultColorKhergitKhanateBox2.BackColor = ConvertIntToColor(&HCC99FF)
        lblDefaultColorKhergitKhanateText2.ForeColor = ConvertIntToColor(&HCC99FF)

        lblDefaultColorNordsBox2.BackColor = ConvertIntToColor(&HDDDD33)
        lblDefaultColorNordsText2.ForeColor = ConvertIntToColor(&HDDDD33)

        lblDefaultColorRhodoksBox2.BackColor = ConvertIntToColor(&H33DDDD)
        lblDefaultColorRhodoksText2.ForeColor = ConvertIntToColor(&H33DDDD)

        lblDefaultColorOutlawsBox2.BackColor = ConvertIntToColor(&H888888)
        lblDefaultColorOutlawsText2.ForeColor = ConvertIntToColor(&H888888)

        lblDefaultColorDesertersBox2.BackColor = ConvertIntToColor(&H888888)
        lblDefaultColorDesertersText2.ForeColor = ConvertIntToColor(&H888888)

        lblDefaultColorManhuntersBox2.BackColor = ConvertIntToColor(&HAAAAAA)
        lblDefaultColorManhuntersText2.ForeColor = ConvertIntToColor(&HAAAAAA)


    End Sub

#End Region

#Region "Default Colors Box Click handlers"
    ''' <summary>
    ''' The default handlers read the swatch's BackColor at click time rather than a constant, so
    ''' they copy whatever SetDefaultColors or the designer last put there. The text label's
    ''' ForeColor also comes from the box's BackColor, which keeps the current pair equal.
    ''' </summary>
    Private Sub lblDefaultColorPlayerFactionBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorPlayerFactionBox.Click
        lblCurrentColorPlayerFactionBox.BackColor = lblDefaultColorPlayerFactionBox.BackColor
        lblCurrentColorPlayerFactionText.ForeColor = lblDefaultColorPlayerFactionBox.BackColor
    End Sub

    ''' <summary>
    ''' The first-set and second-set swatches both write into the same current pair, so whichever
    ''' default was clicked last wins.
    ''' </summary>
    Private Sub lblDefaultColorPlayerFactionBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorPlayerFactionBox2.Click
        lblCurrentColorPlayerFactionBox.BackColor = lblDefaultColorPlayerFactionBox2.BackColor
        lblCurrentColorPlayerFactionText.ForeColor = lblDefaultColorPlayerFactionBox2.BackColor
    End Sub

    Private Sub lblDefaultColorPlayerSupportersBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorPlayerSupportersBox.Click
        lblCurrentColorPlayerSupportersBox.BackColor = lblDefaultColorPlayerSupportersBox.BackColor
        lblCurrentColorPlayerSupportersText.ForeColor = lblDefaultColorPlayerSupportersBox.BackColor
    End Sub
    Private Sub lblDefaultColorPlayerSupportersBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorPlayerSupportersBox2.Click
        lblCurrentColorPlayerSupportersBox.BackColor = lblDefaultColorPlayerSupportersBox2.BackColor
        lblCurrentColorPlayerSupportersText.ForeColor = lblDefaultColorPlayerSupportersBox2.BackColor
    End Sub
    Private Sub lblDefaultColorSwadiaBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorSwadiaBox.Click
        lblCurrentColorSwadiaBox.BackColor = lblDefaultColorSwadiaBox.BackColor
        lblCurrentColorSwadiaText.ForeColor = lblDefaultColorSwadiaBox.BackColor
    End Sub
    Private Sub lblDefaultColorSwadiaBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorSwadiaBox2.Click
        lblCurrentColorSwadiaBox.BackColor = lblDefaultColorSwadiaBox2.BackColor
        lblCurrentColorSwadiaText.ForeColor = lblDefaultColorSwadiaBox2.BackColor
    End Sub
    Private Sub lblDefaultColorVaegirsBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorVaegirsBox.Click
        lblCurrentColorVaegirsBox.BackColor = lblDefaultColorVaegirsBox.BackColor
        lblCurrentColorVaegirsText.ForeColor = lblDefaultColorVaegirsBox.BackColor
    End Sub
    Private Sub lblDefaultColorVaegirsBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorVaegirsBox2.Click
        lblCurrentColorVaegirsBox.BackColor = lblDefaultColorVaegirsBox2.BackColor
        lblCurrentColorVaegirsText.ForeColor = lblDefaultColorVaegirsBox2.BackColor
    End Sub

    Private Sub lblDefaultColorKhergitKhanateBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorKhergitKhanateBox.Click
        lblCurrentColorKhergitKhanateBox.BackColor = lblDefaultColorKhergitKhanateBox.BackColor
        lblCurrentColorKhergitKhanateText.ForeColor = lblDefaultColorKhergitKhanateBox.BackColor
    End Sub
    Private Sub lblDefaultColorKhergitKhanateBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorKhergitKhanateBox2.Click
        lblCurrentColorKhergitKhanateBox.BackColor = lblDefaultColorKhergitKhanateBox2.BackColor
        lblCurrentColorKhergitKhanateText.ForeColor = lblDefaultColorKhergitKhanateBox2.BackColor
    End Sub

    Private Sub lblDefaultColorNordsBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorNordsBox.Click
        lblCurrentColorNordsBox.BackColor = lblDefaultColorNordsBox.BackColor
        lblCurrentColorNordsText.ForeColor = lblDefaultColorNordsBox.BackColor
    End Sub
    Private Sub lblDefaultColorNordsBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorNordsBox2.Click
        lblCurrentColorNordsBox.BackColor = lblDefaultColorNordsBox2.BackColor
        lblCurrentColorNordsText.ForeColor = lblDefaultColorNordsBox2.BackColor
    End Sub
    Private Sub lblDefaultColorRhodoksBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorRhodoksBox.Click
        lblCurrentColorRhodoksBox.BackColor = lblDefaultColorRhodoksBox.BackColor
        lblCurrentColorRhodoksText.ForeColor = lblDefaultColorRhodoksBox.BackColor
    End Sub
    Private Sub lblDefaultColorRhodoksBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorRhodoksBox2.Click
        lblCurrentColorRhodoksBox.BackColor = lblDefaultColorRhodoksBox2.BackColor
        lblCurrentColorRhodoksText.ForeColor = lblDefaultColorRhodoksBox2.BackColor
    End Sub
    ''' <summary>
    ''' No second-set handler follows, because no second Sarranid Sultanate swatch exists.
    ''' </summary>
    Private Sub lblDefaultColorSarranidSultanateBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorSarranidSultanateBox.Click
        lblCurrentColorSarranidSultanateBox.BackColor = lblDefaultColorSarranidSultanateBox.BackColor
        lblCurrentColorSarranidSultanateText.ForeColor = lblDefaultColorSarranidSultanateBox.BackColor
    End Sub

    Private Sub lblDefaultColorOutlawsBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorOutlawsBox.Click
        lblCurrentColorOutlawsBox.BackColor = lblDefaultColorOutlawsBox.BackColor
        lblCurrentColorOutlawsText.ForeColor = lblDefaultColorOutlawsBox.BackColor
    End Sub
    Private Sub lblDefaultColorOutlawsBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorOutlawsBox2.Click
        lblCurrentColorOutlawsBox.BackColor = lblDefaultColorOutlawsBox2.BackColor
        lblCurrentColorOutlawsText.ForeColor = lblDefaultColorOutlawsBox2.BackColor
    End Sub
    Private Sub lblDefaultColorDesertersBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorDesertersBox.Click
        lblCurrentColorDesertersBox.BackColor = lblDefaultColorDesertersBox.BackColor
        lblCurrentColorDesertersText.ForeColor = lblDefaultColorDesertersBox.BackColor
    End Sub
    Private Sub lblDefaultColorDesertersBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorDesertersBox2.Click
        lblCurrentColorDesertersBox.BackColor = lblDefaultColorDesertersBox2.BackColor
        lblCurrentColorDesertersText.ForeColor = lblDefaultColorDesertersBox2.BackColor
    End Sub
    ''' <summary>
    ''' Like every default handler, this never opens the color dialog, so the dialog's remembered
    ''' color is not changed by restoring a default.
    ''' </summary>
    Private Sub lblDefaultColorManhuntersBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorManhuntersBox.Click
        lblCurrentColorManhuntersBox.BackColor = lblDefaultColorManhuntersBox.BackColor
        lblCurrentColorManhuntersText.ForeColor = lblDefaultColorManhuntersBox.BackColor
    End Sub
    Private Sub lblDefaultColorManhuntersBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorManhuntersBox2.Click
        lblCurrentColorManhuntersBox.BackColor = lblDefaultColorManhuntersBox2.BackColor
        lblCurrentColorManhuntersText.ForeColor = lblDefaultColorManhuntersBox2.BackColor
    End Sub

#End Region

#Region "Color conversion"
    ''' <summary>
    ''' Converts WB's int color value to an opaque .NET color
    ''' </summary>
    ''' <param name="intColor">WB's int color value</param>
    ''' <returns>.NET color</returns>
    ''' <remarks>Converts between WB's int color values and .NET colors</remarks>
    Public Function ConvertIntToColor(intColor As Integer) As System.Drawing.Color
        ' Color.FromArgb(Integer) treats the value as 0xAARRGGBB. An integer like &HCC99FF has a
        ' zero top byte, which would give alpha 0, a fully transparent color. Only R, G and B are
        ' kept from this intermediate; any top byte in the input is thrown away.
        Dim bgrColor As System.Drawing.Color = System.Drawing.Color.FromArgb(intColor)
        ' Rebuilding with alpha &HFF makes the result opaque. For &HCC99FF this yields A = 255, R
        ' = 204, G = 153, B = 255, so a label BackColor set from it shows solidly.
        Return Color.FromArgb(&HFF, bgrColor.R, bgrColor.G, bgrColor.B)
    End Function

    ''' <summary>
    ''' Converts a .NET color to WB's int color value
    ''' </summary>
    ''' <param name="vbColor">.NET color</param>
    ''' <returns>WB's int color value</returns>
    ''' <remarks>Converts between WB's int color values and .NET colors</remarks>
    Public Function ConvertColorToInt(vbColor As System.Drawing.Color) As Integer
        ' Color is a structure passed ByVal, so overwriting the parameter does not touch the
        ' caller's color. Alpha is forced to 0 so that only the red, green and blue bytes reach
        ' the integer.
        vbColor = Color.FromArgb(&H0, vbColor.R, vbColor.G, vbColor.B)
        ' With alpha 0 the result is 0x00RRGGBB and never negative. An opaque color left at alpha
        ' 255 would set the sign bit, e.g. &HFFCC99FF, instead of &HCC99FF. Round-tripping
        ' ConvertIntToColor and then this function returns the original value only when its top
        ' byte was zero.
        Return vbColor.ToArgb
    End Function

#End Region

#Region "Current color"
    ''' <summary>
    ''' Callers must read FactionColorDialog.Color after this returns and only on OK; the function
    ''' returns just the result and does not hand back the color.
    ''' </summary>
    Public Function SetCurrentColor() As System.Windows.Forms.DialogResult
        ' ShowDialog blocks until the user closes the dialog. The dialog instance belongs to the
        ' control and is reused on every call, so its Color carries over between picks.
        Return FactionColorDialog.ShowDialog()
    End Function

#End Region

End Class
