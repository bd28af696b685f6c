''' <summary>
''' Dialog result for the caller: m_bAdd set means continue the query, m_objResultingTable.sX2 is "1" for
''' table, "2" for cards, "0" for neither.
''' </summary>
Friend Class frmWhatOpen
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Backs DefInstance, which creates it on first use and again after the form is disposed.
	''' </summary>
	Shared m_vb6FormDefInstance As frmWhatOpen
	''' <summary>
	''' True only while DefInstance is running the constructor for a new default instance.
	''' </summary>
	Shared m_InitializingDefInstance As Boolean
	
	''' <summary>
	''' The caller fills these fields before showing the dialog, and Load reads them.
	''' m_objResultingTable must already exist, or Load fails when it writes sX1.
	''' </summary>
	Public m_objStack As VbCollection
	Public m_objResultingTable As ResultingTable
	Public m_intRec As Integer
	Public m_strSql As String
	Public m_strOrderBy As String
	Public m_strGroupName As String
	Public m_blbAddDisabled As Boolean
    Public m_bAdd As Boolean
    ''' <summary>
    ''' Tracks whether the SQL text box is showing. cmdSQL toggles it and Escape clears it.
    ''' </summary>
    Dim blnShow As Boolean
	
	Public Shared Property DefInstance() As frmWhatOpen
		Get
			' A disposed instance is replaced by a new one, so the caller's fields have to be set
			' again on the new instance.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmWhatOpen()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As frmWhatOpen)
			m_vb6FormDefInstance = Value
		End Set
	End Property
	
	Private Sub cmdAddQ_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAddQ.Click
		
		' This guard is needed because the Alt and function-key shortcuts call this handler
		' directly, even when the button is disabled.
		If Not cmdAddQ.Enabled Then Exit Sub
		m_bAdd = True
		Me.Close()
		
	End Sub
	
	Private Sub cmdFind_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFind.Click
		' Closes without touching sX2, so the caller still reads the "0" that Load wrote.
		Me.Close()
	End Sub
	
	Private Sub cmdForm_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdForm.Click
		If Not cmdForm.Enabled Then Exit Sub
		m_objResultingTable.sX2 = "2" 'карточная форма
		Me.Close()
	End Sub
	
	Private Sub cmdSQL_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSQL.Click
		' показать SQL запрос
		blnShow = Not blnShow
		CheckSQL(blnShow)
	End Sub
	
	Private Sub cmdTab_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTab.Click
		If Not cmdTab.Enabled Then Exit Sub
		m_objResultingTable.sX2 = "1" 'в ExpReport просится табличный отчет
		Me.Close()
	End Sub
	
	Private Sub frmWhatOpen_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        
        ' Picks the default button: with no records only Find is useful, otherwise the table
        ' report is the default.
        If m_intRec = 0 Then
			cmdFind.Focus()
		Else
			cmdTab.Focus()
		End If
	End Sub
	
	Private Sub frmWhatOpen_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
		Dim KeyCode As System.Windows.Forms.Keys = eventArgs.KeyCode
		' Moves the modifier bits down to a small number. For example, Alt+N has KeyData &H4004E,
		' and dividing by &H10000 gives 4, which matches AltMask. Alt+Shift gives 5, so it matches
		' no case.
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Select Case Shift
			Case VB6_ShiftConstants.AltMask 'ALT
				Select Case KeyCode
					Case System.Windows.Forms.Keys.Y 'Y
						' Clears the key so the function-key and Escape chain below does nothing
						' more for this keystroke.
						KeyCode = 0
						Shift = 0
						cmdFind_Click(cmdFind, New System.EventArgs())
						
					Case System.Windows.Forms.Keys.G 'G
						KeyCode = 0
						Shift = 0
						cmdAddQ_Click(cmdAddQ, New System.EventArgs())
						
					Case System.Windows.Forms.Keys.N 'N
						KeyCode = 0
						Shift = 0
						cmdTab_Click(cmdTab, New System.EventArgs())
						
					Case System.Windows.Forms.Keys.R 'R
						KeyCode = 0
						Shift = 0
						cmdForm_Click(cmdForm, New System.EventArgs())
						
				End Select
		End Select
		' Escape first hides the SQL text if it is showing. Only a second Escape reaches the
		' branch below and closes the form.
		If KeyCode = System.Windows.Forms.Keys.Escape And blnShow Then ' спрятать SQL запрос
			CheckSQL(False)
			blnShow = False
			KeyCode = 0
		ElseIf KeyCode = System.Windows.Forms.Keys.F6 Then 
			cmdTab_Click(cmdTab, New System.EventArgs())
		ElseIf KeyCode = System.Windows.Forms.Keys.F7 Then 
			cmdForm_Click(cmdForm, New System.EventArgs())
		ElseIf KeyCode = System.Windows.Forms.Keys.F12 Then 
			cmdFind_Click(cmdFind, New System.EventArgs()) 'начать новый запрос
		ElseIf KeyCode = System.Windows.Forms.Keys.Escape Then 
			Me.Close()
		End If
	End Sub
	
	Private Sub frmWhatOpen_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.Text = "Найдено " & m_intRec & " Записей "
        ' Resets both result codes, so closing without a choice reports "0" (neither table nor
        ' cards).
        m_objResultingTable.sX1 = "0"
        m_objResultingTable.sX2 = "0"
        Me.cmdAddQ.Enabled = Not CBool(m_blbAddDisabled)
		' With zero records both report buttons are disabled, which also makes their shortcut keys
		' do nothing.
		If m_intRec = 0 Then
			Me.cmdForm.Enabled = False
			Me.cmdTab.Enabled = False
		Else
			Me.cmdForm.Enabled = True
			Me.cmdTab.Enabled = True
		End If
		'для полного списка называются запрещено карточные формы
        If Convert.ToString(Utils.Nz(m_strGroupName, Nothing)) = "NAZVYP" Then
            Me.cmdForm.Enabled = False
        End If
    End Sub

    Private Sub frmWhatOpen_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Closed
        ' Only the form's own references are cleared. After closing, the caller must read the
        ' results through its own reference to the ResultingTable.
        m_objResultingTable = Nothing
        m_objStack = Nothing
    End Sub
	
	''' <summary>
	''' Shows or hides the SQL text box. The parameter is passed ByRef but is never changed here.
	''' </summary>
	Private Sub CheckSQL(ByRef bShowSQL As Boolean)
		If bShowSQL Then
            'параметры вызова txtsql ( x, Y, Width, Height)
            txtSql.SetBounds(Convert.ToInt32(SP.TwipsToPixelsX(SP.PixelsToTwipsX(Picture1.Left) + SP.PixelsToTwipsX(picSql.Left))), Convert.ToInt32(SP.TwipsToPixelsY(SP.PixelsToTwipsY(Picture1.Top) + SP.PixelsToTwipsY(Picture1.Height) + SP.PixelsToTwipsY(picSql.Top))), Me.Width, Convert.ToInt32(SP.TwipsToPixelsY(SP.PixelsToTwipsY(Me.ClientRectangle.Height) - (SP.PixelsToTwipsY(Picture1.Top) + SP.PixelsToTwipsY(Picture1.Height) + SP.PixelsToTwipsY(picSql.Top)))))
			' The two strings are joined with no separator, so any space before ORDER BY must
			' already be in one of them.
			txtSql.Text = m_strSql & m_strOrderBy
			txtSql.Visible = True
			cmdSQL.Text = "Скрыть"
		Else
			txtSql.Visible = False
			cmdSQL.Text = "SQL запрос"
			' Runs the Activated logic again so focus goes back to the default button after the
			' box is hidden.
			frmWhatOpen_Activated(Me, New System.EventArgs())
		End If
	End Sub
End Class
