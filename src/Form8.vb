' Declares the controls and the shared calculation state of a Windows Forms window. The controls
' are tab pages, group boxes, combo boxes, check boxes, radio buttons, text boxes, labels, picture
' boxes, a rich text box and tool strip items. The state fields are integers, one Double, strings
' and booleans that keep their values between event handler calls for the life of each form
' instance. Four of those fields, S, k, Wq and oboryd, are Public so other classes can exchange
' values with the form. A public event uses the TabControl cancel signature.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    'Обязательно для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents on each control field keeps methods declared with Handles on that field attached
    ''' when the field is assigned a new control. Assigning Nothing detaches them. Friend scope
    ''' makes the controls reachable from anywhere in the assembly, not only from this form.
    ''' </summary>
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents Label27 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents PictureBox24 As PictureBox
    Friend WithEvents PictureBox25 As PictureBox
    Friend WithEvents PictureBox26 As PictureBox
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents PictureBox27 As PictureBox
    Friend WithEvents PictureBox29 As PictureBox
    Friend WithEvents PictureBox28 As PictureBox
    Friend WithEvents PictureBox30 As PictureBox
    Friend WithEvents GroupBox8 As GroupBox
    Friend WithEvents Label15 As Label
    ''' <summary>
    ''' A ComboBox reports SelectedIndex -1 until an item is chosen, so code reading a selection has
    ''' to allow for that value.
    ''' </summary>
    Friend WithEvents ComboBox5 As ComboBox
    Friend WithEvents CheckBox3 As CheckBox
    Friend WithEvents CheckBox7 As CheckBox
    Friend WithEvents CheckBox4 As CheckBox
    Friend WithEvents CheckBox5 As CheckBox
    Friend WithEvents CheckBox6 As CheckBox
    Friend WithEvents TabPage6 As TabPage
    Friend WithEvents TabPage7 As TabPage
    Friend WithEvents TabPage8 As TabPage
    Friend WithEvents GroupBox9 As GroupBox
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents Label12 As Label
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents PictureBox32 As PictureBox
    Friend WithEvents GroupBox11 As GroupBox
    Friend WithEvents Label31 As Label
    Friend WithEvents ComboBox8 As ComboBox
    Friend WithEvents Label30 As Label
    Friend WithEvents ComboBox7 As ComboBox
    Friend WithEvents Label25 As Label
    Friend WithEvents ComboBox6 As ComboBox
    Friend WithEvents GroupBox10 As GroupBox
    Friend WithEvents Label13 As Label
    Friend WithEvents PictureBox35 As PictureBox
    Friend WithEvents PictureBox34 As PictureBox
    Friend WithEvents PictureBox33 As PictureBox
    Friend WithEvents PictureBox41 As PictureBox
    Friend WithEvents PictureBox40 As PictureBox
    Friend WithEvents PictureBox39 As PictureBox
    Friend WithEvents PictureBox37 As PictureBox
    Friend WithEvents PictureBox36 As PictureBox
    Friend WithEvents PictureBox38 As PictureBox
    Friend WithEvents PictureBox42 As PictureBox
    Friend WithEvents GroupBox12 As GroupBox
    Friend WithEvents Label34 As Label
    Friend WithEvents ComboBox11 As ComboBox
    Friend WithEvents Label33 As Label
    Friend WithEvents ComboBox10 As ComboBox
    Friend WithEvents Label32 As Label
    Friend WithEvents ComboBox9 As ComboBox
    Friend WithEvents PictureBox44 As PictureBox
    Friend WithEvents PictureBox43 As PictureBox
    Friend WithEvents PictureBox46 As PictureBox
    Friend WithEvents PictureBox45 As PictureBox
    Friend WithEvents GroupBox13 As GroupBox
    Friend WithEvents ComboBox14 As ComboBox
    Friend WithEvents ComboBox13 As ComboBox
    Friend WithEvents Label38 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents PictureBox47 As PictureBox
    Friend WithEvents PictureBox48 As PictureBox
    Friend WithEvents PictureBox49 As PictureBox
    Friend WithEvents PictureBox50 As PictureBox
    Friend WithEvents PictureBox51 As PictureBox
    Friend WithEvents PictureBox52 As PictureBox
    Friend WithEvents ToolStripDropDownButton1 As ToolStripDropDownButton
    Friend WithEvents ToolStripDropDownButton2 As ToolStripDropDownButton
    Friend WithEvents ToolStripButton1 As ToolStripButton
    Friend WithEvents ВыходToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ВыборСеченияМедныхШинToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ВоздушныйПотокВентиляторовToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ЭлСхемыАксессуаровКонтроляМикроклиматаToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GroupBox14 As GroupBox
    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents GroupBox17 As GroupBox
    Friend WithEvents CheckBox9 As CheckBox
    Friend WithEvents CheckBox8 As CheckBox
    Friend WithEvents PictureBox54 As PictureBox
    Friend WithEvents PictureBox53 As PictureBox
    Friend WithEvents GroupBox16 As GroupBox
    Friend WithEvents Label40 As Label
    Friend WithEvents ComboBox16 As ComboBox
    Friend WithEvents GroupBox15 As GroupBox
    Friend WithEvents Label36 As Label
    Friend WithEvents PictureBox58 As PictureBox
    Friend WithEvents PictureBox57 As PictureBox
    Friend WithEvents PictureBox56 As PictureBox
    Friend WithEvents PictureBox55 As PictureBox
    Friend WithEvents GroupBox18 As GroupBox
    Friend WithEvents CheckBox13 As CheckBox
    Friend WithEvents CheckBox12 As CheckBox
    Friend WithEvents CheckBox10 As CheckBox
    Friend WithEvents CheckBox11 As CheckBox
    Friend WithEvents Label37 As Label
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents Label35 As Label
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents Label49 As Label
    Friend WithEvents Label48 As Label
    Friend WithEvents Label47 As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents Label45 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents CheckBox14 As CheckBox
    ''' <summary>
    ''' RadioButtons that share a parent container and keep the default AutoCheck uncheck each
    ''' other, so at most one of them in a container is checked at a time.
    ''' </summary>
    Friend WithEvents RadioButton6 As RadioButton
    Friend WithEvents RadioButton5 As RadioButton
    Friend WithEvents RadioButton7 As RadioButton
    Friend WithEvents Label50 As Label
    Friend WithEvents ComboBox4 As ComboBox
    Friend WithEvents GroupBox20 As GroupBox
    Friend WithEvents Label53 As Label
    Friend WithEvents Label54 As Label
    Friend WithEvents GroupBox19 As GroupBox
    Friend WithEvents ComboBox12 As ComboBox
    Friend WithEvents Label51 As Label
    Friend WithEvents Label52 As Label
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents TextBox10 As TextBox
    Friend WithEvents TextBox11 As TextBox
    Friend WithEvents TextBox12 As TextBox
    Friend WithEvents ЭкспортОтчетаToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExcelToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents WordToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PdfToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents РедакторБДToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PictureBox31 As PictureBox
    Friend WithEvents PictureBox59 As PictureBox
    Friend WithEvents PictureBox60 As PictureBox
    Friend WithEvents ComboBox3 As ComboBox
    Friend WithEvents Label55 As Label
    Friend WithEvents PictureBox61 As PictureBox
    Friend WithEvents Label56 As Label
    Friend WithEvents PictureBox23 As PictureBox

    'Назначение переменных
    Dim t As Integer 'суммарная мощность тепловыделения в помещении.
    ''' <summary>
    ''' This is an Integer, like most numeric fields here. A fractional value converted into it with
    ''' CInt or implicit narrowing rounds half to even, so 2.5 becomes 2 and 3.5 becomes 4.
    ''' </summary>
    Dim ph As Integer 'удельное теплопоступление.
    ''' <summary>
    ''' A class-level Dim makes this field Private to Form8. It starts at 0 and keeps whatever a
    ''' handler last stored, so the next handler compares against that stored value.
    ''' </summary>
    Dim Index As Integer 'глобальная сквозная перменная для возможности определить смену опроса чек боксов
    ''' <summary>
    ''' The field starts False and changes only when code assigns it, so a value set in one handler
    ''' is still seen by later handlers.
    ''' </summary>
    Dim proverka As Boolean 'проверка на случай когда это нужно
    ''' <summary>
    ''' Being Public, this field can be read or overwritten through a Form8 instance. Since it is
    ''' not Shared, each open instance holds its own copy.
    ''' </summary>
    Public S As Integer 'Площадь помещения
    ''' <summary>
    ''' Products of these integer dimensions stay exact, for example 3 * 4 = 12. A product above
    ''' Integer.MaxValue, 2147483647, throws OverflowException under the default overflow checking.
    ''' </summary>
    Dim H As Integer 'Высота помещения
    Dim W As Integer 'Ширина помещения
    Dim D As Integer 'Длина помещения
    Public k As Integer 'Количество тепла от Людей
    Dim TBmax As Integer 'Tb max окружающей среды
    Dim TBmin As Integer 'Tb min окружающей среды
    Dim TOmax As Integer 'Tо max внутри оболочки
    Dim TOmin As Integer 'Tо min внутри оболочки
    Dim Tp As Integer 'Температура подаваемого потока из вне
    Dim dT As Integer 'На сколько градусов температура внутреняя побольше внешней
    Dim dTkond As Integer 'Понижение температуры прохода воздушного потока через кондиционер ~1 градус
    Dim dTmin As Integer 'Наименьшая разница температур
    Public Wq As Integer
    Dim Wo As Integer
    Dim Pc As Integer
    ''' <summary>
    ''' This is the only Double field, so it alone can hold a fractional result. Assigning it to one
    ''' of the Integer fields rounds it, so 1.5 becomes 2 and 0.5 becomes 0.
    ''' </summary>
    Dim f As Double
    Dim V As Integer
    Dim Ph1 As Integer
    ''' <summary>
    ''' String fields start as Nothing. The &amp; operator treats Nothing as text with no
    ''' characters, but reading a member such as Length before assignment throws
    ''' NullReferenceException.
    ''' </summary>
    Dim ArtVent As String
    Dim ArtVentAkc1 As String
    Dim ArtVentAkc2 As String
    Dim ArtTermV As String
    Dim ArtPe4 As String
    Dim ArtTeplit As String
    Dim ArtKond As String
    Dim ArtKondAkc As String
    Dim ArtGiro As String
    Dim Ot4et As String
    Dim chiclovkladok As Integer 'Переменная циклов для обращения к вкладкам БД
    Dim ProverkaList As Boolean 'Проверка списка на пустоту
    Dim cuclo As Integer 'Переменная цикла для перебора
    Dim TeplKolvo As Integer 'Количество тепла которое необходимо удалить при нагревании за счет кондиционера с впуском надувом
    ''' <summary>
    ''' This Public String starts as Nothing, so another class that reads it before any assignment
    ''' gets Nothing back.
    ''' </summary>
    Public oboryd As String 'Существующее оборудование сохраняемое за температурным режимом

    ''' <summary>
    ''' The event belongs to the form, separate from the Deselecting event of TabControl1. It has
    ''' the TabControlCancelEventHandler signature, so a subscriber gets the sender and a
    ''' TabControlCancelEventArgs whose Cancel property it can set. Subscribers attach through
    ''' AddHandler or Handles on a WithEvents Form8 reference.
    ''' </summary>
    Public Event Deselecting As TabControlCancelEventHandler
End Class
