' Gives the purchase invoice form its keyboard behaviour and the arithmetic for one line's
' amounts. Most numeric boxes accept only digits, a period and Backspace, and nearly every box
' moves focus to the next tab stop on Enter. Insert in many boxes runs button1_Click, and Ctrl+X
' runs Button16_Click or Button9_Click. Calculate reads quantity, rate and two percentages from
' the boxes, writes discount, tax, item and total amounts back, and uses the TI field to decide
' whether tax is taken out of the gross. LoadCustom reads three optional captions from the setting
' table through the form's con, cmd and dr objects and shows the matching label and box for each.
Imports MySql.Data.MySqlClient
Imports System.Math
Imports System.Configuration
Imports Google.Apis.Drive.v3.Data
Imports System.Web
Imports Spire.Barcode

Partial Public Class PurchaseInvoice
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Form-level reader. In this file only LoadCustom fills it, and LoadCustom disposes it before
    ''' closing con so the connection is not left with an open reader.
    ''' </summary>
    Dim dr As MySqlDataReader

    ''' <summary>
    ''' Calculate compares this with "Included". Nothing or any other text takes the branch that
    ''' leaves itemAmt equal to grossAmt.
    ''' </summary>
    Dim TI As String

#Region "Number Only"
    ''' <summary>
    ''' Numeric entry filter, used again by every handler below that has the chars check. Enter
    ''' moves focus forward through tab stops, looking into nested containers and wrapping from the
    ''' last control to the first. Calculate multiplies this box by TextBox35 and divides TextBox16
    ''' by it. A minus sign cannot be typed. Several periods can be, and Val reads "1.2.3" as 1.2.
    ''' </summary>
    Private Sub TextBox34_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox34.KeyPress
        Dim TBox As TextBox
        TBox = CType(sender, TextBox)
        ' Enter arrives as a carriage return, code 13, which is the same number as Keys.Enter, so
        ' ChrW(Keys.Enter) matches it. Other control keys fall through to the filter below.
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                MyBase.SelectNextControl(TBox, True, True, True, True)
                e.Handled = True
            End If
        End If
        ' Backspace is listed so deletion still works. The carriage return from Enter is not
        ' listed, so it is also cleared below after Handled has been set.
        Dim chars As String = "0123456789." & ControlChars.Back
        If Not chars.Contains(e.KeyChar) Then
            ' Replacing KeyChar with ChrW(0) swaps the typed character for a null one, which the
            ' text box does not insert.
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter and Enter step as TextBox34_KeyPress. Calculate multiplies TextBox34 by this
    ''' value to get the first part of qty.
    ''' </summary>
    Private Sub TextBox35_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox35.KeyPress
        Dim TBox As TextBox
        TBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                MyBase.SelectNextControl(TBox, True, True, True, True)
                e.Handled = True
            End If
        End If
        Dim chars As String = "0123456789." & ControlChars.Back
        If Not chars.Contains(e.KeyChar) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter and Enter step. Calculate adds this value to the TextBox34 × TextBox35 product.
    ''' </summary>
    Private Sub textBox8_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles textBox8.KeyPress
        Dim TBox As TextBox
        TBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                MyBase.SelectNextControl(TBox, True, True, True, True)
                e.Handled = True
            End If
        End If
        Dim chars As String = "0123456789." & ControlChars.Back
        If Not chars.Contains(e.KeyChar) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Same digit, period and Backspace filter with Enter moving to the next control.
    ''' </summary>
    Private Sub TextBox17_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox17.KeyPress
        Dim TBox As TextBox
        TBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                MyBase.SelectNextControl(TBox, True, True, True, True)
                e.Handled = True
            End If
        End If
        Dim chars As String = "0123456789." & ControlChars.Back
        If Not chars.Contains(e.KeyChar) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Same digit, period and Backspace filter with Enter moving to the next control.
    ''' </summary>
    Private Sub textBox10_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles textBox10.KeyPress
        Dim TBox As TextBox
        TBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                MyBase.SelectNextControl(TBox, True, True, True, True)
                e.Handled = True
            End If
        End If
        Dim chars As String = "0123456789." & ControlChars.Back
        If Not chars.Contains(e.KeyChar) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter. Calculate divides this value by TextBox34 and rounds the result to get
    ''' pieceRate.
    ''' </summary>
    Private Sub TextBox16_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox16.KeyPress
        Dim TBox As TextBox
        TBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                MyBase.SelectNextControl(TBox, True, True, True, True)
                e.Handled = True
            End If
        End If
        Dim chars As String = "0123456789." & ControlChars.Back
        If Not chars.Contains(e.KeyChar) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Enter moves to the next control. There is no character filter, so any text can be typed.
    ''' </summary>
    Private Sub TextBox38_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox38.KeyPress
        Dim TBox As TextBox
        TBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                MyBase.SelectNextControl(TBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same digit, period and Backspace filter with Enter moving to the next control.
    ''' </summary>
    Private Sub TextBox3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox3.KeyPress
        Dim TBox As TextBox
        TBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                MyBase.SelectNextControl(TBox, True, True, True, True)
                e.Handled = True
            End If
        End If
        Dim chars As String = "0123456789." & ControlChars.Back
        If Not chars.Contains(e.KeyChar) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Enter step only, so any character is accepted.
    ''' </summary>
    Private Sub TextBox39_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox39.KeyPress
        Dim TBox As TextBox
        TBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                MyBase.SelectNextControl(TBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same filter. Calculate overwrites this box with itemAmt, so anything typed here is replaced
    ''' on its next run.
    ''' </summary>
    Private Sub textBox11_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles textBox11.KeyPress
        Dim TBox As TextBox
        TBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                MyBase.SelectNextControl(TBox, True, True, True, True)
                e.Handled = True
            End If
        End If
        Dim chars As String = "0123456789." & ControlChars.Back
        If Not chars.Contains(e.KeyChar) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter. Calculate reads this value as the discount percentage.
    ''' </summary>
    Private Sub textBox13_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles textBox13.KeyPress
        Dim TBox As TextBox
        TBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                MyBase.SelectNextControl(TBox, True, True, True, True)
                e.Handled = True
            End If
        End If
        Dim chars As String = "0123456789." & ControlChars.Back
        If Not chars.Contains(e.KeyChar) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter. Calculate overwrites this box with disAmt.
    ''' </summary>
    Private Sub textBox12_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles textBox12.KeyPress
        Dim TBox As TextBox
        TBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                MyBase.SelectNextControl(TBox, True, True, True, True)
                e.Handled = True
            End If
        End If
        Dim chars As String = "0123456789." & ControlChars.Back
        If Not chars.Contains(e.KeyChar) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter. Calculate reads this value as the percentage applied to taxableAmt.
    ''' </summary>
    Private Sub textBox15_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles textBox15.KeyPress
        Dim TBox As TextBox
        TBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                MyBase.SelectNextControl(TBox, True, True, True, True)
                e.Handled = True
            End If
        End If
        Dim chars As String = "0123456789." & ControlChars.Back
        If Not chars.Contains(e.KeyChar) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter. Calculate overwrites this box with taxAmt.
    ''' </summary>
    Private Sub textBox14_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles textBox14.KeyPress
        Dim TBox As TextBox
        TBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                MyBase.SelectNextControl(TBox, True, True, True, True)
                e.Handled = True
            End If
        End If
        Dim chars As String = "0123456789." & ControlChars.Back
        If Not chars.Contains(e.KeyChar) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' Same filter. Calculate overwrites this box with the line total.
    ''' </summary>
    Private Sub TextBox36_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox36.KeyPress
        Dim TBox As TextBox
        TBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                MyBase.SelectNextControl(TBox, True, True, True, True)
                e.Handled = True
            End If
        End If
        Dim chars As String = "0123456789." & ControlChars.Back
        If Not chars.Contains(e.KeyChar) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Enter step only, so any character is accepted.
    ''' </summary>
    Private Sub textBox21_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles textBox21.KeyPress
        Dim TBox As TextBox
        TBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                MyBase.SelectNextControl(TBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same filter. TextBox40_TextChanged uses this value as the starting term of textBox19.
    ''' </summary>
    Private Sub TextBox23_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox23.KeyPress
        Dim TBox As TextBox
        TBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                MyBase.SelectNextControl(TBox, True, True, True, True)
                e.Handled = True
            End If
        End If
        Dim chars As String = "0123456789." & ControlChars.Back
        If Not chars.Contains(e.KeyChar) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter. The End key in textBox5 sends focus to this box.
    ''' </summary>
    Private Sub TextBox22_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox22.KeyPress
        Dim TBox As TextBox
        TBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                MyBase.SelectNextControl(TBox, True, True, True, True)
                e.Handled = True
            End If
        End If
        Dim chars As String = "0123456789." & ControlChars.Back
        If Not chars.Contains(e.KeyChar) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter. TextBox40_TextChanged subtracts this value when it fills textBox19.
    ''' </summary>
    Private Sub TextBox18_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox18.KeyPress
        Dim TBox As TextBox
        TBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                MyBase.SelectNextControl(TBox, True, True, True, True)
                e.Handled = True
            End If
        End If
        Dim chars As String = "0123456789." & ControlChars.Back
        If Not chars.Contains(e.KeyChar) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter. TextBox40_TextChanged overwrites this box whenever TextBox40 changes.
    ''' </summary>
    Private Sub textBox19_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles textBox19.KeyPress
        Dim TBox As TextBox
        TBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                MyBase.SelectNextControl(TBox, True, True, True, True)
                e.Handled = True
            End If
        End If
        Dim chars As String = "0123456789." & ControlChars.Back
        If Not chars.Contains(e.KeyChar) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Enter step only, so any character is accepted.
    ''' </summary>
    Private Sub TextBox20_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox20.KeyPress
        Dim TBox As TextBox
        TBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                MyBase.SelectNextControl(TBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Enter step only, so any character is accepted.
    ''' </summary>
    Private Sub TextBox24_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox24.KeyPress
        Dim TBox As TextBox
        TBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                MyBase.SelectNextControl(TBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Enter step only, so any character is accepted.
    ''' </summary>
    Private Sub TextBox25_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox25.KeyPress
        Dim TBox As TextBox
        TBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                MyBase.SelectNextControl(TBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Enter step only, so any character is accepted.
    ''' </summary>
    Private Sub TextBox26_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox26.KeyPress
        Dim TBox As TextBox
        TBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                MyBase.SelectNextControl(TBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Enter step only, so any character is accepted.
    ''' </summary>
    Private Sub TextBox27_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox27.KeyPress
        Dim TBox As TextBox
        TBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                MyBase.SelectNextControl(TBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Enter step only, so any character is accepted.
    ''' </summary>
    Private Sub TextBox28_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox28.KeyPress
        Dim TBox As TextBox
        TBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                MyBase.SelectNextControl(TBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Enter step only, so any character is accepted.
    ''' </summary>
    Private Sub TextBox29_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox29.KeyPress
        Dim TBox As TextBox
        TBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                MyBase.SelectNextControl(TBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Enter step only. Ctrl+X in this box is handled by TextBox37_KeyDown.
    ''' </summary>
    Private Sub TextBox37_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox37.KeyPress
        Dim TBox As TextBox
        TBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                MyBase.SelectNextControl(TBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub
#End Region
    ''' <summary>
    ''' End sends focus to TextBox22 and Insert runs button1_Click. This box is passed as the
    ''' sender, and the KeyEventArgs goes in as the click's EventArgs. e.Handled is not set.
    ''' </summary>
    Private Sub textBox5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles textBox5.KeyDown
        If e.KeyCode = Keys.End Then : TextBox22.Focus()
        End If
        If e.KeyCode = Keys.Insert Then
            button1_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Enter in ComboBox3 goes straight to comboBox1 rather than to the next tab stop.
    ''' </summary>
    Private Sub ComboBox3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox3.KeyDown
        If e.KeyCode = Keys.Enter Then : comboBox1.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Insert shortcut to button1_Click. The same pattern is repeated for each box below, and each
    ''' passes its own KeyEventArgs on as the click's EventArgs.
    ''' </summary>
    Private Sub textBox6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles textBox6.KeyDown
        If e.KeyCode = Keys.Insert Then
            button1_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Insert runs button1_Click, as in textBox6_KeyDown.
    ''' </summary>
    Private Sub textBox7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles textBox7.KeyDown
        If e.KeyCode = Keys.Insert Then
            button1_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Insert runs button1_Click, as in textBox6_KeyDown.
    ''' </summary>
    Private Sub textBox9_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles textBox9.KeyDown
        If e.KeyCode = Keys.Insert Then
            button1_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Insert runs button1_Click. KeyDown fires before the KeyPress filter of the same box.
    ''' </summary>
    Private Sub TextBox34_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox34.KeyDown
        If e.KeyCode = Keys.Insert Then
            button1_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Insert runs button1_Click, as in textBox6_KeyDown.
    ''' </summary>
    Private Sub TextBox35_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox35.KeyDown
        If e.KeyCode = Keys.Insert Then
            button1_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Insert runs button1_Click, as in textBox6_KeyDown.
    ''' </summary>
    Private Sub textBox8_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles textBox8.KeyDown
        If e.KeyCode = Keys.Insert Then
            button1_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Insert runs button1_Click, as in textBox6_KeyDown.
    ''' </summary>
    Private Sub TextBox17_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox17.KeyDown
        If e.KeyCode = Keys.Insert Then
            button1_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Insert runs button1_Click, as in textBox6_KeyDown.
    ''' </summary>
    Private Sub textBox10_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles textBox10.KeyDown
        If e.KeyCode = Keys.Insert Then
            button1_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Insert runs button1_Click, as in textBox6_KeyDown.
    ''' </summary>
    Private Sub TextBox16_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox16.KeyDown
        If e.KeyCode = Keys.Insert Then
            button1_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Insert runs button1_Click, as in textBox6_KeyDown.
    ''' </summary>
    Private Sub TextBox38_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox38.KeyDown
        If e.KeyCode = Keys.Insert Then
            button1_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Insert runs button1_Click, as in textBox6_KeyDown.
    ''' </summary>
    Private Sub TextBox3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox3.KeyDown
        If e.KeyCode = Keys.Insert Then
            button1_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Insert runs button1_Click, as in textBox6_KeyDown.
    ''' </summary>
    Private Sub TextBox39_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox39.KeyDown
        If e.KeyCode = Keys.Insert Then
            button1_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Insert runs button1_Click, as in textBox6_KeyDown.
    ''' </summary>
    Private Sub textBox11_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles textBox11.KeyDown
        If e.KeyCode = Keys.Insert Then
            button1_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Insert runs button1_Click, as in textBox6_KeyDown.
    ''' </summary>
    Private Sub textBox13_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles textBox13.KeyDown
        If e.KeyCode = Keys.Insert Then
            button1_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Insert runs button1_Click, as in textBox6_KeyDown.
    ''' </summary>
    Private Sub textBox12_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles textBox12.KeyDown
        If e.KeyCode = Keys.Insert Then
            button1_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Insert runs button1_Click, as in textBox6_KeyDown.
    ''' </summary>
    Private Sub textBox15_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles textBox15.KeyDown
        If e.KeyCode = Keys.Insert Then
            button1_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Insert runs button1_Click, as in textBox6_KeyDown.
    ''' </summary>
    Private Sub textBox14_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles textBox14.KeyDown
        If e.KeyCode = Keys.Insert Then
            button1_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Insert runs button1_Click, as in textBox6_KeyDown.
    ''' </summary>
    Private Sub TextBox36_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox36.KeyDown
        If e.KeyCode = Keys.Insert Then
            button1_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Enter step only, with no character filter, so a minus sign or letters can be typed.
    ''' TextBox40_TextChanged then limits the value.
    ''' </summary>
    Private Sub TextBox40_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox40.KeyPress
        Dim TBox As TextBox
        TBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                MyBase.SelectNextControl(TBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Keeps TextBox40 between -1 and 1 and recomputes textBox19 as TextBox23 − TextBox18 +
    ''' TextBox40. For example, 500, 480 and 0.5 give 20.5. Each reset to "0" raises TextChanged
    ''' again. Typing 5 first writes 25 to textBox19, then the reset re-enters this handler and
    ''' writes 20. Empty text skips the sum, is reset, and the re-entry writes 20.
    ''' </summary>
    Private Sub TextBox40_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox40.TextChanged
        If TextBox40.Text <> "" Then
            ' Val reads text up to the first character it cannot parse. "0.5x" counts as 0.5, and
            ' "-" alone counts as 0, so the check below does not reset it.
            textBox19.Text = Val(TextBox23.Text) - Val(TextBox18.Text) + Val(TextBox40.Text)
        End If
        ' The range test uses the parsed number. "1.0" and "-1" stay as typed, while "1.01" or
        ' "-2" become "0".
        If TextBox40.Text = "" Or Val(TextBox40.Text) > 1 Or Val(TextBox40.Text) < -1 Then
            TextBox40.Text = "0"
        End If
    End Sub
    Private Sub TextBox41_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox41.KeyPress
        Dim TBox As TextBox
        TBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                MyBase.SelectNextControl(TBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' No handler in this file calls it. It reads TextBox34, TextBox35, textBox8, TextBox16,
    ''' textBox13, textBox15 and TI, and overwrites textBox12, textBox14, textBox11 and TextBox36.
    ''' textBox8 is added to qty after the product, but pieceRate divides by TextBox34 alone. With
    ''' textBox8 = 10 in the example below, qty = 110 and grossAmt = 220.
    ''' </summary>
    Public Sub Calculate()
        Dim qty As Double = 0.0
        Dim grossAmt As Double = 0.0
        Dim disAmt As Double = 0.0
        Dim taxableAmt As Double = 0.0
        Dim taxAmt As Double = 0.0
        Dim pieceRate As Double = 0.0
        Dim itemAmt As Double = 0.0

        ' qty is TextBox34 × TextBox35 + textBox8. Example: 2 × 50 + 0 = 100.
        qty = Val(TextBox34.Text) * Val(TextBox35.Text) + Val(textBox8.Text)

        ' pieceRate is rounded to 2 places before it is used, so later amounts carry that rounding. If
        ' TextBox34 is empty or 0, the division is skipped and pieceRate stays 0, so every result below
        ' is 0.
        If Val(TextBox34.Text) <> 0 Then
            pieceRate = Round(Val(TextBox16.Text) / Val(TextBox34.Text), 2)
        End If

        ' Math.Round defaults to banker's rounding, so Round(0.125, 2) is 0.12, not 0.13.
        ' Continuing the example with TextBox16 = 4: pieceRate = 2 and grossAmt = 200.
        grossAmt = Round(qty * pieceRate, 2)
        ' textBox13 is a percentage of grossAmt. At 10, disAmt = 20.
        disAmt = Round(grossAmt * (Val(textBox13.Text) / 100), 2)
        ' The second percentage is taken after disAmt is removed. With taxableAmt = 180 and textBox15 = 5,
        ' taxAmt = 9.
        taxableAmt = Round(grossAmt - disAmt, 2)
        taxAmt = Round(taxableAmt * (Val(textBox15.Text) / 100), 2)

        ' With "Included", taxAmt comes out of itemAmt: 200 − 9 = 191. Otherwise itemAmt stays at 200.
        If TI = "Included" Then
            itemAmt = grossAmt - taxAmt
        Else
            itemAmt = grossAmt
        End If

        ' These three boxes also carry the numeric KeyPress filter and the Insert shortcut, but
        ' whatever was typed in them is replaced here.
        textBox12.Text = disAmt
        textBox14.Text = taxAmt
        textBox11.Text = itemAmt
        ' With "Included", the taxAmt terms cancel and TextBox36 equals taxableAmt: 191 − 20 + 9 = 180.
        ' Otherwise it is taxableAmt + taxAmt: 200 − 20 + 9 = 189. The Doubles are turned into text with
        ' the current culture's format.
        TextBox36.Text = itemAmt - disAmt + taxAmt
    End Sub
    ''' <summary>
    ''' Enter step only, so any character is accepted.
    ''' </summary>
    Private Sub TextBox42_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox42.KeyPress
        Dim TBox As TextBox
        TBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                MyBase.SelectNextControl(TBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ctrl+X while the button has focus runs its click handler. Modifiers must equal Control
    ''' exactly, so Ctrl+Shift+X or Ctrl+Alt+X does not match.
    ''' </summary>
    Private Sub Button16_KeyDown(sender As Object, e As KeyEventArgs) Handles Button16.KeyDown
        If (e.KeyCode = Keys.X AndAlso e.Modifiers = Keys.Control) Then
            Button16_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Same exact Ctrl+X test, sending TextBox37's keystroke to Button16_Click with this box as
    ''' sender.
    ''' </summary>
    Private Sub TextBox37_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox37.KeyDown
        If (e.KeyCode = Keys.X AndAlso e.Modifiers = Keys.Control) Then
            Button16_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Same Ctrl+X route to Button16_Click, from TextBox42.
    ''' </summary>
    Private Sub TextBox42_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox42.KeyDown
        If (e.KeyCode = Keys.X AndAlso e.Modifiers = Keys.Control) Then
            Button16_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' TextBox2 and Button9 share Ctrl+X for Button9_Click, in the same way TextBox37, TextBox42
    ''' and Button16 share it for Button16_Click.
    ''' </summary>
    Private Sub TextBox2_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox2.KeyDown
        If (e.KeyCode = Keys.X AndAlso e.Modifiers = Keys.Control) Then
            Button9_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Ctrl+X on the focused button runs its own click handler, with Control as the only modifier.
    ''' </summary>
    Private Sub Button9_KeyDown(sender As Object, e As KeyEventArgs) Handles Button9.KeyDown
        If (e.KeyCode = Keys.X AndAlso e.Modifiers = Keys.Control) Then
            Button9_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Enter step for ComboBox4. Here TBox holds the ComboBox, and no characters are filtered.
    ''' </summary>
    Private Sub ComboBox4_KeyPress_1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox4.KeyPress
        Dim TBox As ComboBox
        TBox = CType(sender, ComboBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                MyBase.SelectNextControl(TBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only hides Panel4. Nothing inside it is cleared, so its controls keep their values if it is
    ''' shown again.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Panel4.Hide()
    End Sub

    ''' <summary>
    ''' Shows up to three optional fields whose captions come from the Custom1, Custom2 and Custom3
    ''' columns of setting. All three label and box pairs are hidden first, so a pair stays hidden
    ''' unless its column holds non-empty text. A NULL column gives "" through DBNull.ToString and
    ''' counts as empty. Each label keeps its right edge when its caption changes, so the captions
    ''' stay right-aligned.
    ''' </summary>
    Public Sub LoadCustom()
        Label75.Visible = False
        TextBox56.Visible = False

        Label74.Visible = False
        TextBox55.Visible = False

        Label73.Visible = False
        TextBox54.Visible = False

        ' con must be closed on entry, because setting ConnectionString or calling Open on an open
        ' connection throws. A missing "MySQLConn" entry makes the indexer return Nothing, and the
        ' Trim call then throws. Either failure lands in the Catch below.
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
            con.Open()
            ' There is no WHERE clause, so every row of setting is read.
            cmd.CommandText = "select Custom1,Custom2,Custom3 FROM setting"
            cmd.Connection = con
            dr = cmd.ExecuteReader()
            ' With several rows, each is applied in turn. A later non-empty caption replaces an
            ' earlier one, and a later empty value does not hide a pair already shown.
            While dr.Read
                If dr(0).ToString() <> "" Then
                    Label75.Visible = True
                    TextBox56.Visible = True
                    ' The right edge is taken before Text changes because the label's Width may
                    ' follow its text. Left is then moved so that edge stays put. For example,
                    ' Left 100 and Width 50 give an edge of 150; if the new caption makes Width
                    ' 80, Left becomes 70. If Width does not change, Left stays where it was.
                    Dim rightEdge As Integer = Label75.Left + Label75.Width
                    Label75.Text = dr(0).ToString()
                    Label75.Left = rightEdge - Label75.Width
                End If
                If dr(1).ToString() <> "" Then
                    Label74.Visible = True
                    TextBox55.Visible = True
                    ' Same right-edge alignment for Label74 with the Custom2 caption.
                    Dim rightEdge As Integer = Label74.Left + Label74.Width
                    Label74.Text = dr(1).ToString()
                    Label74.Left = rightEdge - Label74.Width
                End If
                If dr(2).ToString() <> "" Then
                    Label73.Visible = True
                    TextBox54.Visible = True
                    ' Same right-edge alignment for Label73 with the Custom3 caption.
                    Dim rightEdge As Integer = Label73.Left + Label73.Width
                    Label73.Text = dr(2).ToString()
                    Label73.Left = rightEdge - Label73.Width
                End If
            End While
            ' The reader is released before Close. A MySqlConnection allows one open reader at a
            ' time, so later commands on con would fail while dr stayed open.
            dr.Dispose()
            con.Close()
        Catch ex As Exception
            ' On any failure the error text is shown and con is closed. The labels and boxes keep
            ' whatever visibility they had reached before the error.
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub
End Class
