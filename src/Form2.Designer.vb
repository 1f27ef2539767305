<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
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

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(263, 10)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(391, 17)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Двойной щелчок по выделенной теме запустит обучение"
        '
        'ListBox1
        '
        Me.ListBox1.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 29
        Me.ListBox1.Items.AddRange(New Object() {"1. Первый ввод данных об объекте", "2. Изменение данных об объекте", "3. Отложить на 10 минут", "4. Всплывающие окна заданных процедур", "5. Принудительный вызов процедуры", "6. Особенности процедур на базе протокольного контроля", "7. Особенности процедур на базе инструментального контроля", "8. Настройка инструментального контроля", "9. Особенности проведения контроля «Информационная ссылка»", "10. Особенности дискретного контроля", "11. Внесение изменений в описание программы/процедуры", "12. Стереть дату проведения программы/процедуры", "13. Изменение периодичности проведения программы/процедуры", "14. Переименование процедуры (мониторинга)", "15. Создание копии процедуры (мониторинга)", "16. Отключить процедуру (мониторинг)", "17. Включить отключенную процедуру (мониторинг)", "18. Отключение/Включение процедур списком ", "19. Открытие нужного раздела программы", "20. Текстовой редактор", "21. Электронный отчет", "22. Просмотр материалов программы в виде единого текста", "23. Справка для инспекторов", "24. Посмотреть протокол мониторинга", "25. Вызов других процедур и просмотр их протоколов (результатов)", "26. Сохранение и редактирование протоколов в обычном текстовом формате", "27. Добавление оператора ХАССП", "28. Удалить оператора ХАССП", "29. Создать новую технологическую схему", "30. Создать новый элемент технологической схемы", "31. Модификация элемента технологической схемы", "32. Изменение цвета фона элемента технологической схемы", "33. Текстовые разделы элемента", "34. Ввод текстовой информации в элемент", "35. Изменение размера шрифта текстового поля элемента", "36. Удаление элемента", "37. Установление контроля над опасным фактором", "38. Установление контроля с помощью программы предварительных условий", "39. Установление контроля с помощью КТК (план ХАССП)", "40. Переименование технологической схемы", "41. Просмотр технологической схемы в виде таблицы", "42. Копировать технологическую схему", "43. Удалить технологическую схему", "44. Тематическое выделение элементов", "45. Технологическая схема на нескольких страницах", "46. Создать новую программу", "47. Генеральная чистка", "48. Основные характеристики системы", "49. Элементы управления характеристик системы", "50. Создание нового подраздела на основе существующего", "51. Удалить выделенный подраздел ", "52. Добавление новой строки в описание", "53. Введение данных в описание", "54. Удалить раздел в описании", "55. Ввод наименования этапа технологического процесса", "56. Выявление опасностей", "57. Проведение анализа рисков", "58. Дерево решений", "59. Установление контроля с помощью программы предварительных условий", "60. Установление контроля с помощью КТК ", "61. Вызов панели ХАССП", "62. Планы ХАССП", "63. Редактирование плана ХАССП", "64. Удалить КТК", "65. Добавить КТК", "66. Результаты мониторинга КТК", "67. Проведение мониторинга КТК", "68. Результаты протоколирования мероприятий", "69. Протоколирование событий", "70. Результаты протоколирования событий", "71. Протоколирование мероприятий", "72. Калибровка измерительной техники", "73. Поверка измерительной техники", "74. Количество несоответствий по годам", "75. Документация ХАССП", "76. Раздел «Держпродспоживслужба»", "77. Войти в раздел процедуры", "78. Настройка", "79. Собственный комментарий", "80. Комментарий до и комментарий после"})
        Me.ListBox1.Location = New System.Drawing.Point(9, 37)
        Me.ListBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.ScrollAlwaysVisible = True
        Me.ListBox1.Size = New System.Drawing.Size(1428, 671)
        Me.ListBox1.TabIndex = 2
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1448, 710)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ListBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "Form2"
        Me.Text = "Form2"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
End Class
