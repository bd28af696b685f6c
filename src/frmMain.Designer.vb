<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MainMenu = New System.Windows.Forms.MenuStrip()
        Me.ПланToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ОрганизацииToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ВакансииToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.СоискателиToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ПрямыеСоискателиToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ЧастныеАгентстваToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.СредстваМассовойИнформацииToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ПолныйОбъёмToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.РезюмеToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.СведенияАгентствToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ТестToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.СправочникиToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.СправочникиToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.СправочникКБКToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.СправочникСпециальностейToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.СправочникПрофессийToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ОтчётыToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ОтчетыЗаПериод = New System.Windows.Forms.ToolStripMenuItem()
        Me.ОтчетыНаДатуToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ОтчетыExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ОтчётСообщенийToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.СерверныеОтчетыToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.СервисToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.НастройкаПутиКБазеДанныхToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ПараметрыУОСЗToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ЭлектроннаяФормаЭФЧАЗToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ВакансииИОбучениеАстаныToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ГазетаТрудоустройствоИОбучениеАлматыToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ЧАЗОтделКадровToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ИмпортДанныхИзФайловXMLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ПорталGoJOBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ПереиндексацияToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ТестоваяФормаToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuWindow = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuWindowCascade = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuWindowTileHorizontal = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuWindowTileVertical = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuWindowArrangeIcons = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ОПрограммеToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ВыходToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.sbStatusBar = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripStatusLabelPath = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusRegistered = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ПрямыеРаботодателиToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ЧастныеАгентстваToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.СредстваМассовойИнформацииToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ВсеПредприятиядляАдминистраторовToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MainMenu.SuspendLayout()
        Me.sbStatusBar.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainMenu
        '
        Me.MainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ПланToolStripMenuItem, Me.СправочникиToolStripMenuItem, Me.ОтчётыToolStripMenuItem, Me.СервисToolStripMenuItem, Me.mnuWindow, Me.ToolStripMenuItem1, Me.ВыходToolStripMenuItem})
        Me.MainMenu.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu.MdiWindowListItem = Me.mnuWindow
        Me.MainMenu.Name = "MainMenu"
        Me.MainMenu.Size = New System.Drawing.Size(816, 24)
        Me.MainMenu.TabIndex = 1
        Me.MainMenu.Text = "MenuStrip1"
        '
        'ПланToolStripMenuItem
        '
        Me.ПланToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ОрганизацииToolStripMenuItem1, Me.ВакансииToolStripMenuItem1, Me.ToolStripSeparator4, Me.СоискателиToolStripMenuItem, Me.РезюмеToolStripMenuItem, Me.СведенияАгентствToolStripMenuItem, Me.ТестToolStripMenuItem})
        Me.ПланToolStripMenuItem.Name = "ПланToolStripMenuItem"
        Me.ПланToolStripMenuItem.Size = New System.Drawing.Size(74, 20)
        Me.ПланToolStripMenuItem.Text = "Картотеки"
        '
        'ОрганизацииToolStripMenuItem1
        '
        Me.ОрганизацииToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ПрямыеРаботодателиToolStripMenuItem, Me.ЧастныеАгентстваToolStripMenuItem1, Me.СредстваМассовойИнформацииToolStripMenuItem1, Me.ToolStripSeparator6, Me.ВсеПредприятиядляАдминистраторовToolStripMenuItem})
        Me.ОрганизацииToolStripMenuItem1.Name = "ОрганизацииToolStripMenuItem1"
        Me.ОрганизацииToolStripMenuItem1.Size = New System.Drawing.Size(185, 22)
        Me.ОрганизацииToolStripMenuItem1.Text = "Предприятия"
        '
        'ВакансииToolStripMenuItem1
        '
        Me.ВакансииToolStripMenuItem1.Name = "ВакансииToolStripMenuItem1"
        Me.ВакансииToolStripMenuItem1.Size = New System.Drawing.Size(185, 22)
        Me.ВакансииToolStripMenuItem1.Text = "Вакансии"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(182, 6)
        '
        'СоискателиToolStripMenuItem
        '
        Me.СоискателиToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ПрямыеСоискателиToolStripMenuItem, Me.ЧастныеАгентстваToolStripMenuItem, Me.СредстваМассовойИнформацииToolStripMenuItem, Me.ToolStripSeparator5, Me.ПолныйОбъёмToolStripMenuItem})
        Me.СоискателиToolStripMenuItem.Name = "СоискателиToolStripMenuItem"
        Me.СоискателиToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.СоискателиToolStripMenuItem.Text = "Резюме"
        '
        'ПрямыеСоискателиToolStripMenuItem
        '
        Me.ПрямыеСоискателиToolStripMenuItem.Name = "ПрямыеСоискателиToolStripMenuItem"
        Me.ПрямыеСоискателиToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.ПрямыеСоискателиToolStripMenuItem.Text = "1.Прямые соискатели"
        '
        'ЧастныеАгентстваToolStripMenuItem
        '
        Me.ЧастныеАгентстваToolStripMenuItem.Name = "ЧастныеАгентстваToolStripMenuItem"
        Me.ЧастныеАгентстваToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.ЧастныеАгентстваToolStripMenuItem.Text = "2.Частные агентства"
        '
        'СредстваМассовойИнформацииToolStripMenuItem
        '
        Me.СредстваМассовойИнформацииToolStripMenuItem.Name = "СредстваМассовойИнформацииToolStripMenuItem"
        Me.СредстваМассовойИнформацииToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.СредстваМассовойИнформацииToolStripMenuItem.Text = "3.Средства массовой информации"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(265, 6)
        '
        'ПолныйОбъёмToolStripMenuItem
        '
        Me.ПолныйОбъёмToolStripMenuItem.Name = "ПолныйОбъёмToolStripMenuItem"
        Me.ПолныйОбъёмToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.ПолныйОбъёмToolStripMenuItem.Text = "4. Все резюме (для администраторов)"
        '
        'РезюмеToolStripMenuItem
        '
        Me.РезюмеToolStripMenuItem.Name = "РезюмеToolStripMenuItem"
        Me.РезюмеToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.РезюмеToolStripMenuItem.Text = "Желаемые профессии"
        '
        'СведенияАгентствToolStripMenuItem
        '
        Me.СведенияАгентствToolStripMenuItem.Name = "СведенияАгентствToolStripMenuItem"
        Me.СведенияАгентствToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.СведенияАгентствToolStripMenuItem.Text = "Сведения агентств"
        Me.СведенияАгентствToolStripMenuItem.Visible = False
        '
        'ТестToolStripMenuItem
        '
        Me.ТестToolStripMenuItem.Name = "ТестToolStripMenuItem"
        Me.ТестToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.ТестToolStripMenuItem.Text = "Тест"
        Me.ТестToolStripMenuItem.Visible = False
        '
        'СправочникиToolStripMenuItem
        '
        Me.СправочникиToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.СправочникиToolStripMenuItem1, Me.ToolStripSeparator1, Me.СправочникКБКToolStripMenuItem, Me.СправочникСпециальностейToolStripMenuItem, Me.СправочникПрофессийToolStripMenuItem})
        Me.СправочникиToolStripMenuItem.Name = "СправочникиToolStripMenuItem"
        Me.СправочникиToolStripMenuItem.Size = New System.Drawing.Size(86, 20)
        Me.СправочникиToolStripMenuItem.Text = "Справочники"
        '
        'СправочникиToolStripMenuItem1
        '
        Me.СправочникиToolStripMenuItem1.Name = "СправочникиToolStripMenuItem1"
        Me.СправочникиToolStripMenuItem1.Size = New System.Drawing.Size(329, 22)
        Me.СправочникиToolStripMenuItem1.Text = "Справочники"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(326, 6)
        '
        'СправочникКБКToolStripMenuItem
        '
        Me.СправочникКБКToolStripMenuItem.Name = "СправочникКБКToolStripMenuItem"
        Me.СправочникКБКToolStripMenuItem.Size = New System.Drawing.Size(329, 22)
        Me.СправочникКБКToolStripMenuItem.Text = "Справочник ВЭД"
        Me.СправочникКБКToolStripMenuItem.Visible = False
        '
        'СправочникСпециальностейToolStripMenuItem
        '
        Me.СправочникСпециальностейToolStripMenuItem.Name = "СправочникСпециальностейToolStripMenuItem"
        Me.СправочникСпециальностейToolStripMenuItem.Size = New System.Drawing.Size(329, 22)
        Me.СправочникСпециальностейToolStripMenuItem.Text = "Справочник специальностей"
        '
        'СправочникПрофессийToolStripMenuItem
        '
        Me.СправочникПрофессийToolStripMenuItem.Name = "СправочникПрофессийToolStripMenuItem"
        Me.СправочникПрофессийToolStripMenuItem.Size = New System.Drawing.Size(329, 22)
        Me.СправочникПрофессийToolStripMenuItem.Text = "Справочник сфер  деятельности и специализаций"
        '
        'ОтчётыToolStripMenuItem
        '
        Me.ОтчётыToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ОтчетыЗаПериод, Me.ОтчетыНаДатуToolStripMenuItem, Me.ОтчетыExcelToolStripMenuItem, Me.ОтчётСообщенийToolStripMenuItem, Me.СерверныеОтчетыToolStripMenuItem})
        Me.ОтчётыToolStripMenuItem.Name = "ОтчётыToolStripMenuItem"
        Me.ОтчётыToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.ОтчётыToolStripMenuItem.Text = "Отчёты"
        '
        'ОтчетыЗаПериод
        '
        Me.ОтчетыЗаПериод.Name = "ОтчетыЗаПериод"
        Me.ОтчетыЗаПериод.Size = New System.Drawing.Size(172, 22)
        Me.ОтчетыЗаПериод.Text = "Отчеты за период"
        Me.ОтчетыЗаПериод.Visible = False
        '
        'ОтчетыНаДатуToolStripMenuItem
        '
        Me.ОтчетыНаДатуToolStripMenuItem.Name = "ОтчетыНаДатуToolStripMenuItem"
        Me.ОтчетыНаДатуToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.ОтчетыНаДатуToolStripMenuItem.Text = "Отчеты на дату"
        Me.ОтчетыНаДатуToolStripMenuItem.Visible = False
        '
        'ОтчетыExcelToolStripMenuItem
        '
        Me.ОтчетыExcelToolStripMenuItem.Name = "ОтчетыExcelToolStripMenuItem"
        Me.ОтчетыExcelToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.ОтчетыExcelToolStripMenuItem.Text = "Отчеты Excel"
        Me.ОтчетыExcelToolStripMenuItem.Visible = False
        '
        'ОтчётСообщенийToolStripMenuItem
        '
        Me.ОтчётСообщенийToolStripMenuItem.Name = "ОтчётСообщенийToolStripMenuItem"
        Me.ОтчётСообщенийToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.ОтчётСообщенийToolStripMenuItem.Text = "Отчёт сообщений"
        '
        'СерверныеОтчетыToolStripMenuItem
        '
        Me.СерверныеОтчетыToolStripMenuItem.Name = "СерверныеОтчетыToolStripMenuItem"
        Me.СерверныеОтчетыToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.СерверныеОтчетыToolStripMenuItem.Text = "Серверные отчеты"
        '
        'СервисToolStripMenuItem
        '
        Me.СервисToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.НастройкаПутиКБазеДанныхToolStripMenuItem, Me.ПараметрыУОСЗToolStripMenuItem, Me.ToolStripMenuItem2, Me.ToolStripSeparator2, Me.ИмпортДанныхИзФайловXMLToolStripMenuItem, Me.ToolStripSeparator3, Me.ПереиндексацияToolStripMenuItem, Me.ТестоваяФормаToolStripMenuItem})
        Me.СервисToolStripMenuItem.Name = "СервисToolStripMenuItem"
        Me.СервисToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.СервисToolStripMenuItem.Text = "Сервис"
        '
        'НастройкаПутиКБазеДанныхToolStripMenuItem
        '
        Me.НастройкаПутиКБазеДанныхToolStripMenuItem.Name = "НастройкаПутиКБазеДанныхToolStripMenuItem"
        Me.НастройкаПутиКБазеДанныхToolStripMenuItem.Size = New System.Drawing.Size(366, 22)
        Me.НастройкаПутиКБазеДанныхToolStripMenuItem.Text = "Настройка пути к локальной базе данных и авторизация"
        '
        'ПараметрыУОСЗToolStripMenuItem
        '
        Me.ПараметрыУОСЗToolStripMenuItem.Name = "ПараметрыУОСЗToolStripMenuItem"
        Me.ПараметрыУОСЗToolStripMenuItem.Size = New System.Drawing.Size(366, 22)
        Me.ПараметрыУОСЗToolStripMenuItem.Text = "Параметры УО"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ЭлектроннаяФормаЭФЧАЗToolStripMenuItem, Me.ВакансииИОбучениеАстаныToolStripMenuItem, Me.ГазетаТрудоустройствоИОбучениеАлматыToolStripMenuItem, Me.ЧАЗОтделКадровToolStripMenuItem})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(366, 22)
        Me.ToolStripMenuItem2.Text = "Импорт данных из форм Excel"
        '
        'ЭлектроннаяФормаЭФЧАЗToolStripMenuItem
        '
        Me.ЭлектроннаяФормаЭФЧАЗToolStripMenuItem.Name = "ЭлектроннаяФормаЭФЧАЗToolStripMenuItem"
        Me.ЭлектроннаяФормаЭФЧАЗToolStripMenuItem.Size = New System.Drawing.Size(313, 22)
        Me.ЭлектроннаяФормаЭФЧАЗToolStripMenuItem.Text = "1. Электронная форма ЭФЧАЗ МинТруда"
        '
        'ВакансииИОбучениеАстаныToolStripMenuItem
        '
        Me.ВакансииИОбучениеАстаныToolStripMenuItem.Name = "ВакансииИОбучениеАстаныToolStripMenuItem"
        Me.ВакансииИОбучениеАстаныToolStripMenuItem.Size = New System.Drawing.Size(313, 22)
        Me.ВакансииИОбучениеАстаныToolStripMenuItem.Text = "2. СМИ ""Вакансии и обучение Астаны"""
        '
        'ГазетаТрудоустройствоИОбучениеАлматыToolStripMenuItem
        '
        Me.ГазетаТрудоустройствоИОбучениеАлматыToolStripMenuItem.Name = "ГазетаТрудоустройствоИОбучениеАлматыToolStripMenuItem"
        Me.ГазетаТрудоустройствоИОбучениеАлматыToolStripMenuItem.Size = New System.Drawing.Size(313, 22)
        Me.ГазетаТрудоустройствоИОбучениеАлматыToolStripMenuItem.Text = "3. СМИ ""Трудоустройство и Обучение Алматы"""
        '
        'ЧАЗОтделКадровToolStripMenuItem
        '
        Me.ЧАЗОтделКадровToolStripMenuItem.Name = "ЧАЗОтделКадровToolStripMenuItem"
        Me.ЧАЗОтделКадровToolStripMenuItem.Size = New System.Drawing.Size(313, 22)
        Me.ЧАЗОтделКадровToolStripMenuItem.Text = "4. СМИ ""Отдел кадров"""
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(363, 6)
        '
        'ИмпортДанныхИзФайловXMLToolStripMenuItem
        '
        Me.ИмпортДанныхИзФайловXMLToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ПорталGoJOBToolStripMenuItem})
        Me.ИмпортДанныхИзФайловXMLToolStripMenuItem.Name = "ИмпортДанныхИзФайловXMLToolStripMenuItem"
        Me.ИмпортДанныхИзФайловXMLToolStripMenuItem.Size = New System.Drawing.Size(366, 22)
        Me.ИмпортДанныхИзФайловXMLToolStripMenuItem.Text = "Импорт данных из файлов XML"
        '
        'ПорталGoJOBToolStripMenuItem
        '
        Me.ПорталGoJOBToolStripMenuItem.Name = "ПорталGoJOBToolStripMenuItem"
        Me.ПорталGoJOBToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.ПорталGoJOBToolStripMenuItem.Text = "1. Портал goJOB.kz Пронто"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(363, 6)
        '
        'ПереиндексацияToolStripMenuItem
        '
        Me.ПереиндексацияToolStripMenuItem.Name = "ПереиндексацияToolStripMenuItem"
        Me.ПереиндексацияToolStripMenuItem.Size = New System.Drawing.Size(366, 22)
        Me.ПереиндексацияToolStripMenuItem.Text = "Переиндексация таблиц и чистка временных таблиц"
        '
        'ТестоваяФормаToolStripMenuItem
        '
        Me.ТестоваяФормаToolStripMenuItem.Name = "ТестоваяФормаToolStripMenuItem"
        Me.ТестоваяФормаToolStripMenuItem.Size = New System.Drawing.Size(366, 22)
        Me.ТестоваяФормаToolStripMenuItem.Text = "Тестовая форма"
        Me.ТестоваяФормаToolStripMenuItem.Visible = False
        '
        'mnuWindow
        '
        Me.mnuWindow.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuWindowCascade, Me.mnuWindowTileHorizontal, Me.mnuWindowTileVertical, Me.mnuWindowArrangeIcons})
        Me.mnuWindow.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.mnuWindow.Name = "mnuWindow"
        Me.mnuWindow.Size = New System.Drawing.Size(45, 20)
        Me.mnuWindow.Tag = "2056"
        Me.mnuWindow.Text = "Окно"
        '
        'mnuWindowCascade
        '
        Me.mnuWindowCascade.Name = "mnuWindowCascade"
        Me.mnuWindowCascade.Size = New System.Drawing.Size(151, 22)
        Me.mnuWindowCascade.Tag = "2060"
        Me.mnuWindowCascade.Text = "Каскадом"
        '
        'mnuWindowTileHorizontal
        '
        Me.mnuWindowTileHorizontal.Name = "mnuWindowTileHorizontal"
        Me.mnuWindowTileHorizontal.Size = New System.Drawing.Size(151, 22)
        Me.mnuWindowTileHorizontal.Tag = "2062"
        Me.mnuWindowTileHorizontal.Text = "Горизонтально"
        '
        'mnuWindowTileVertical
        '
        Me.mnuWindowTileVertical.Name = "mnuWindowTileVertical"
        Me.mnuWindowTileVertical.Size = New System.Drawing.Size(151, 22)
        Me.mnuWindowTileVertical.Tag = "2064"
        Me.mnuWindowTileVertical.Text = "Вертикально"
        '
        'mnuWindowArrangeIcons
        '
        Me.mnuWindowArrangeIcons.Name = "mnuWindowArrangeIcons"
        Me.mnuWindowArrangeIcons.Size = New System.Drawing.Size(151, 22)
        Me.mnuWindowArrangeIcons.Tag = "2066"
        Me.mnuWindowArrangeIcons.Text = "Упорядочить"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ОПрограммеToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(24, 20)
        Me.ToolStripMenuItem1.Text = "?"
        '
        'ОПрограммеToolStripMenuItem
        '
        Me.ОПрограммеToolStripMenuItem.Name = "ОПрограммеToolStripMenuItem"
        Me.ОПрограммеToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.ОПрограммеToolStripMenuItem.Text = "О программе"
        '
        'ВыходToolStripMenuItem
        '
        Me.ВыходToolStripMenuItem.Name = "ВыходToolStripMenuItem"
        Me.ВыходToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.ВыходToolStripMenuItem.Text = "Выход"
        '
        'sbStatusBar
        '
        Me.sbStatusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripProgressBar1, Me.ToolStripStatusLabelPath, Me.ToolStripStatusRegistered})
        Me.sbStatusBar.Location = New System.Drawing.Point(0, 283)
        Me.sbStatusBar.Name = "sbStatusBar"
        Me.sbStatusBar.Size = New System.Drawing.Size(816, 22)
        Me.sbStatusBar.TabIndex = 2
        Me.sbStatusBar.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(100, 16)
        Me.ToolStripProgressBar1.Visible = False
        '
        'ToolStripStatusLabelPath
        '
        Me.ToolStripStatusLabelPath.Name = "ToolStripStatusLabelPath"
        Me.ToolStripStatusLabelPath.Size = New System.Drawing.Size(127, 17)
        Me.ToolStripStatusLabelPath.Text = "ToolStripStatusLabelPath"
        '
        'ToolStripStatusRegistered
        '
        Me.ToolStripStatusRegistered.Name = "ToolStripStatusRegistered"
        Me.ToolStripStatusRegistered.Size = New System.Drawing.Size(132, 17)
        Me.ToolStripStatusRegistered.Text = "ToolStripStatusRegistered"
        '
        'ПрямыеРаботодателиToolStripMenuItem
        '
        Me.ПрямыеРаботодателиToolStripMenuItem.Name = "ПрямыеРаботодателиToolStripMenuItem"
        Me.ПрямыеРаботодателиToolStripMenuItem.Size = New System.Drawing.Size(297, 22)
        Me.ПрямыеРаботодателиToolStripMenuItem.Text = "1.Прямые работодатели"
        '
        'ЧастныеАгентстваToolStripMenuItem1
        '
        Me.ЧастныеАгентстваToolStripMenuItem1.Name = "ЧастныеАгентстваToolStripMenuItem1"
        Me.ЧастныеАгентстваToolStripMenuItem1.Size = New System.Drawing.Size(297, 22)
        Me.ЧастныеАгентстваToolStripMenuItem1.Text = "2.Частные агентства"
        '
        'СредстваМассовойИнформацииToolStripMenuItem1
        '
        Me.СредстваМассовойИнформацииToolStripMenuItem1.Name = "СредстваМассовойИнформацииToolStripMenuItem1"
        Me.СредстваМассовойИнформацииToolStripMenuItem1.Size = New System.Drawing.Size(297, 22)
        Me.СредстваМассовойИнформацииToolStripMenuItem1.Text = "3.Средства массовой информации"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(244, 6)
        '
        'ВсеПредприятиядляАдминистраторовToolStripMenuItem
        '
        Me.ВсеПредприятиядляАдминистраторовToolStripMenuItem.Name = "ВсеПредприятиядляАдминистраторовToolStripMenuItem"
        Me.ВсеПредприятиядляАдминистраторовToolStripMenuItem.Size = New System.Drawing.Size(297, 22)
        Me.ВсеПредприятиядляАдминистраторовToolStripMenuItem.Text = "4. Все предприятия (для администраторов)"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(816, 305)
        Me.Controls.Add(Me.sbStatusBar)
        Me.Controls.Add(Me.MainMenu)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MainMenu
        Me.Name = "frmMain"
        Me.Text = "Вакансии Online"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MainMenu.ResumeLayout(False)
        Me.MainMenu.PerformLayout()
        Me.sbStatusBar.ResumeLayout(False)
        Me.sbStatusBar.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MainMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents sbStatusBar As System.Windows.Forms.StatusStrip
    Friend WithEvents ВыходToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ПланToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents СервисToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ПараметрыУОСЗToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents НастройкаПутиКБазеДанныхToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ВакансииToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents СправочникиToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents СправочникКБКToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ОтчётыToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ОтчетыЗаПериод As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ТестоваяФормаToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ОтчетыНаДатуToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ОтчетыExcelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ОрганизацииToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ПереиндексацияToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ОПрограммеToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents mnuWindow As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuWindowCascade As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuWindowTileHorizontal As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuWindowTileVertical As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuWindowArrangeIcons As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ОтчётСообщенийToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabelPath As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents СправочникиToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents СоискателиToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents РезюмеToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ТестToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents СерверныеОтчетыToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents СправочникСпециальностейToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents СправочникПрофессийToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripStatusRegistered As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents СведенияАгентствToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ИмпортДанныхИзФайловXMLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ЭлектроннаяФормаЭФЧАЗToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ВакансииИОбучениеАстаныToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ПорталGoJOBToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ГазетаТрудоустройствоИОбучениеАлматыToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ЧАЗОтделКадровToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ПрямыеСоискателиToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ЧастныеАгентстваToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents СредстваМассовойИнформацииToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ПолныйОбъёмToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ПрямыеРаботодателиToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ЧастныеАгентстваToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents СредстваМассовойИнформацииToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ВсеПредприятиядляАдминистраторовToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
