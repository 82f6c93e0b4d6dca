' Stand-ins for the maker's screen base forms (ComControl.ComHimaForm, ComHimaFormB and
' ComHimaFormC): a form with a title strip, the area the screen fills (pnlFill inside pnlBase),
' a right-hand panel (pnlRight) and a bottom bar of Print, Excel and Close buttons that call
' OnPrintButton, OnExcelButton and OnCloseButton. The form closes when OnCloseButton returns
' True, and closing the window goes the same way. ModuleInitialize runs when the form loads.
' The host's subject pictures, class and year combos, ten-key and undo/redo bar are only
' present (hidden) for the designers: there is no undo/redo here.
Namespace ComControl

    Public Class ComHimaForm
        Inherits Form

        Public Enum タイトルアイコン
            なし
            校時表画像
        End Enum

        Protected WithEvents lblTitle As New Label With {.Dock = DockStyle.Top, .Height = 36, .BackColor = Color.FromArgb(110, 90, 70), .ForeColor = Color.White, .TextAlign = ContentAlignment.MiddleLeft, .Font = New Font(SystemFonts.DefaultFont.FontFamily, 14, FontStyle.Bold)}

        Public Property IconImage As タイトルアイコン
        Public Property MenuNo As ComShare.CS.clsCst.メニューNO
        Public Property SubMenuNo As ComShare.CS.clsCst.メニューNO
        Public Property UseMaximumButton As Boolean

        Public Property Title As String
            Get
                Return lblTitle.Text
            End Get
            Set(ByVal value As String)
                lblTitle.Text = value
            End Set
        End Property

        ''' <summary>Called when the form loads, before its Load event.</summary>
        Protected Overridable Sub ModuleInitialize()
        End Sub

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            ModuleInitialize()
            MyBase.OnLoad(e)
        End Sub
    End Class

    Public Class ComHimaFormB
        Inherits ComHimaForm

        Public Enum クローズ種類
            なし
            閉じる
        End Enum

        Public Enum 教科フレーム種類
            表示
            表示消し
        End Enum

        Protected WithEvents pnlBase As New Panel With {.Name = "pnlBase", .Location = New Point(0, 36), .Size = New Size(920, 653), .Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right}
        Protected WithEvents pnlFill As New Panel With {.Name = "pnlFill", .Location = New Point(0, 47), .Size = New Size(920, 560), .Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right}
        Protected WithEvents pnlRight As New ComHimaSubPanel With {.Name = "pnlRight", .Location = New Point(920, 36), .Size = New Size(220, 600), .Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Right}
        Protected WithEvents btnPrint As New Button With {.Name = "btnPrint", .Text = "印刷", .Location = New Point(620, 613), .Size = New Size(90, 33), .Anchor = AnchorStyles.Bottom Or AnchorStyles.Right}
        Protected WithEvents btnExcel As New Button With {.Name = "btnExcel", .Text = "Excel出力", .Location = New Point(720, 613), .Size = New Size(90, 33), .Anchor = AnchorStyles.Bottom Or AnchorStyles.Right}
        Protected WithEvents btnClose As New Button With {.Name = "btnClose", .Text = "閉じる", .Location = New Point(1030, 649), .Size = New Size(100, 33), .Anchor = AnchorStyles.Bottom Or AnchorStyles.Right}
        Protected WithEvents btnCancel As New Button With {.Visible = False}
        Protected WithEvents btnTenkey As New Button With {.Visible = False}
        Protected WithEvents pnlUndoRedo As New Panel With {.Visible = False}
        Protected WithEvents cmbClass As New ComboBox With {.Visible = False}
        Protected WithEvents cmbGaki As New ComboBox With {.Visible = False}
        Protected WithEvents cmbSubject As New ComboBox With {.Visible = False}
        Protected WithEvents cmbNendo As New ComboBox With {.Visible = False}
        Protected WithEvents cmbNen As New ComboBox With {.Visible = False}
        Protected WithEvents cmbKumi As New ComboBox With {.Visible = False}
        Protected WithEvents picSubject1 As New PictureBox With {.Visible = False}
        Protected WithEvents picSubject2 As New PictureBox With {.Visible = False}
        Protected WithEvents picSubject3 As New PictureBox With {.Visible = False}
        Protected WithEvents picSubject4 As New PictureBox With {.Visible = False}
        Protected WithEvents picSubject5 As New PictureBox With {.Visible = False}
        Protected WithEvents picSubject6 As New PictureBox With {.Visible = False}
        Protected WithEvents picSubject7 As New PictureBox With {.Visible = False}
        Protected WithEvents picSubject8 As New PictureBox With {.Visible = False}
        Protected WithEvents picSubject9 As New PictureBox With {.Visible = False}

        Public Property UNDOREDO使用 As Boolean
        Public Property 体育表示 As Boolean
        Public Property 全校年度コンボ使用 As Boolean
        Public Property 図工表示 As Boolean
        Public Property 国語表示 As Boolean
        Public Property 家庭表示 As Boolean
        Public Property 教科コンボ使用 As Boolean
        Public Property 教科フレーム As 教科フレーム種類
        Public Property 理科表示 As Boolean
        Public Property 生活表示 As Boolean
        Public Property 社会表示 As Boolean
        Public Property 算数表示 As Boolean
        Public Property 音楽表示 As Boolean

        Private _Closing As Boolean = False

        Public Sub New()
            Me.ClientSize = New Size(1140, 689)
            pnlBase.Controls.AddRange(New Control() {pnlFill, btnPrint, btnExcel, cmbGaki, cmbSubject, cmbNendo, cmbNen, cmbKumi,
                picSubject1, picSubject2, picSubject3, picSubject4, picSubject5, picSubject6, picSubject7, picSubject8, picSubject9})
            Me.Controls.AddRange(New Control() {pnlBase, pnlRight, lblTitle, btnClose, btnCancel, btnTenkey, pnlUndoRedo, cmbClass})
        End Sub

        ''' <summary>Whether the bottom bar has a close button.</summary>
        Public Property 戻るボタン As クローズ種類
            Get
                Return If(btnClose.Visible, クローズ種類.閉じる, クローズ種類.なし)
            End Get
            Set(ByVal value As クローズ種類)
                btnClose.Visible = value <> クローズ種類.なし
            End Set
        End Property

        Protected Overridable Sub OnPrintButton()
        End Sub

        Protected Overridable Sub OnExcelButton()
        End Sub

        ''' <summary>Called on closing; the form closes only when it returns True.</summary>
        Protected Overridable Function OnCloseButton() As Boolean
            Return True
        End Function

        Protected Sub AllClearUndoRedo()
        End Sub

        Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
            OnPrintButton()
        End Sub

        Private Sub btnExcel_Click(sender As Object, e As EventArgs) Handles btnExcel.Click
            OnExcelButton()
        End Sub

        Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
            Me.Close()
        End Sub

        Protected Overrides Sub OnFormClosing(ByVal e As FormClosingEventArgs)
            If Not _Closing Then e.Cancel = Not OnCloseButton()
            _Closing = Not e.Cancel
            MyBase.OnFormClosing(e)
        End Sub
    End Class

    Public Class ComHimaFormC
        Inherits ComHimaFormB
    End Class

    ''' <summary>The maker's dialog base: a form with a coloured title strip drawn behind its controls.</summary>
    Public Class ComHimaSubForm
        Inherits Form

        Public Enum タイトルカラー
            標準
            緑
        End Enum

        Private _TitleString As String = ""

        Public Property IconImage As String
        Public Property TitleBackColor As タイトルカラー

        Public Sub New()
            Me.FormBorderStyle = FormBorderStyle.FixedDialog
            Me.StartPosition = FormStartPosition.CenterParent
            Me.MaximizeBox = False
        End Sub

        Public Property TitleString As String
            Get
                Return _TitleString
            End Get
            Set(ByVal value As String)
                _TitleString = value
                Me.Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim strip As New Rectangle(0, 0, Me.ClientSize.Width, 34)
            Using brush As New SolidBrush(If(TitleBackColor = タイトルカラー.緑, Color.FromArgb(90, 150, 90), Color.FromArgb(110, 90, 70)))
                e.Graphics.FillRectangle(brush, strip)
            End Using
            TextRenderer.DrawText(e.Graphics, _TitleString, Me.Font, strip, Color.White, TextFormatFlags.VerticalCenter)
        End Sub
    End Class

End Namespace
