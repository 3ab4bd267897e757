' Sets up the item form when it loads and adds a keyboard shortcut. The Load handler calls
' LoadCustom, Itemdata, AutoGenID, AutoLoad and BarcodeSetting in that order. It then sets up
' autocomplete on two combo boxes and fills suggestion lists for item names and HSN codes from
' MySQL through the shared connection con. Last, it sets the starting button and panel states and
' calls CheckTax. Ctrl+F relies on KeyPreview, which Load turns on.
Imports MySql.Data.MySqlClient
Partial Public Class Item
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Controls declared WithEvents can have their events bound with Handles clauses. Friend ones
    ''' can be reached by other code in the assembly, Private ones only inside this form.
    ''' </summary>
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Private WithEvents Label47 As System.Windows.Forms.Label
    Private WithEvents Label21 As System.Windows.Forms.Label
    Private WithEvents TextBox18 As System.Windows.Forms.TextBox
    Private WithEvents TextBox19 As System.Windows.Forms.TextBox
    Private WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Private WithEvents Label23 As System.Windows.Forms.Label
    Private WithEvents Label24 As System.Windows.Forms.Label
    Private WithEvents TextBox20 As System.Windows.Forms.TextBox
    Private WithEvents Label25 As System.Windows.Forms.Label
    Private WithEvents TextBox21 As System.Windows.Forms.TextBox
    Private WithEvents Button10 As System.Windows.Forms.Button
    Private WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Private WithEvents Label54 As System.Windows.Forms.Label
    Private WithEvents Label27 As System.Windows.Forms.Label
    Private WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Private WithEvents Button22 As System.Windows.Forms.Button
    Private WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Private WithEvents Label28 As System.Windows.Forms.Label
    Private WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Private WithEvents TextBox23 As System.Windows.Forms.TextBox
    Private WithEvents Label29 As System.Windows.Forms.Label
    Private WithEvents Label30 As System.Windows.Forms.Label
    Private WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Private WithEvents TextBox25 As System.Windows.Forms.TextBox

    Private Sub Item_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' With KeyPreview on, the form sees key presses before the focused control does;
        ' Item_KeyDown's Ctrl+F shortcut needs this.
        Me.KeyPreview = True
        textBox1.Focus()
        LoadCustom()
        Itemdata()
        AutoGenID()
        AutoLoad()
        BarcodeSetting()
        ' These Validating handlers are attached with AddHandler rather than Handles. CustomSource
        ' tells the combo to suggest from AutoCompleteCustomSource, which
        ' LoadLabelValueAutoComplete fills next.
        With ComboBox1
            .AutoCompleteSource = AutoCompleteSource.CustomSource
            .AutoCompleteMode = AutoCompleteMode.SuggestAppend
            AddHandler .Validating, AddressOf LabelValue_Validating
        End With
        LoadLabelValueAutoComplete(ComboBox1)

        With ComboBox3
            .AutoCompleteSource = AutoCompleteSource.CustomSource
            .AutoCompleteMode = AutoCompleteMode.SuggestAppend
            AddHandler .Validating, AddressOf LabelValue_Validating1
        End With
        LoadLabelValueAutoComplete1(ComboBox3)


        ' Fill opens con itself if it is closed and puts it back to its earlier state, so this
        ' works whether or not the earlier calls left it open.
        Dim itemCmd As MySqlCommand
        itemCmd = New MySqlCommand("SELECT Item_Name FROM item", con)

        Dim itemDs As New DataSet
        Dim itemAdapter As New MySqlDataAdapter(itemCmd)
        itemAdapter.Fill(itemDs, "item")


        ' Names are added as they come, so duplicate item names show up as duplicate suggestions.
        Dim itemNames As New AutoCompleteStringCollection()

        ' With zero rows, Count - 1 is -1, the loop body never runs and the list stays empty.
        For i As Integer = 0 To itemDs.Tables(0).Rows.Count - 1
            itemNames.Add(itemDs.Tables(0).Rows(i).Item("Item_Name").ToString)
        Next i
        With TextBox3

            .AutoCompleteCustomSource = itemNames
            .AutoCompleteMode = AutoCompleteMode.SuggestAppend
            .AutoCompleteSource = AutoCompleteSource.CustomSource
            .Visible = True

        End With

        ' Follows the item-name steps above, this time loading every HSNCode into TextBox24's
        ' suggestions.
        Dim hsnCmd As MySqlCommand
        hsnCmd = New MySqlCommand("SELECT HSNCode FROM hsn", con)

        Dim hsnDs As New DataSet
        Dim hsnAdapter As New MySqlDataAdapter(hsnCmd)
        hsnAdapter.Fill(hsnDs, "hsn")


        Dim hsnCodes As New AutoCompleteStringCollection()

        For i As Integer = 0 To hsnDs.Tables(0).Rows.Count - 1
            hsnCodes.Add(hsnDs.Tables(0).Rows(i).Item("HSNCode").ToString)
        Next i
        With TextBox24

            .AutoCompleteCustomSource = hsnCodes
            .AutoCompleteMode = AutoCompleteMode.SuggestAppend
            .AutoCompleteSource = AutoCompleteSource.CustomSource
            .Visible = True

        End With

        ' SelectedText puts "GST" into the editable text at the caret instead of choosing a list
        ' entry, so the text reads GST even if the list has no such item.
        ComboBox2.SelectedText = "GST"
        ' Only button4 starts enabled; Button5 and button6 stay disabled until other handlers turn
        ' them on.
        button4.Enabled = True
        Button5.Enabled = False
        button6.Enabled = False
        Panel1.Visible = False
        Panel2.Hide()
        ' CheckTax runs last, after ComboBox2 has been given "GST".
        CheckTax()



    End Sub

    Private Sub Item_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Modifiers must equal Control exactly, so Ctrl+Shift+F or Ctrl+Alt+F do not move the
        ' focus.
        If e.KeyCode = Keys.F AndAlso e.Modifiers = Keys.Control Then

            TextBox6.Focus()
        End If
    End Sub
End Class
