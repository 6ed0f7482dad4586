' 計算条件（FrmM_CalJkn）のコントロールを作る部分。Tab_C008 は起動時に FrmMain へ移される（FrmMain.2.vb Set_Control）。
' Txt_gm/Opt_gm/Gpb_gm/Bt_Help の Name は番号としてコードが読む（FrmM_CalJkn.3.vb, .4.vb）。
' Sub New はない：DesignerGenerated 属性（FrmM_CalJkn.vb）により、コンパイラの作る Sub New が InitializeComponent を呼ぶ。
Partial Class FrmM_CalJkn
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ImageList1 = New ImageList(Me.components)
        Me.Tab_C008 = New TabControl()
        Me.Tab_P080 = New TabPage()
        Me.Bt_Help0800 = New Button()
        Me.GroupBox63 = New GroupBox()
        Me.GridofCalJoken = New VELRAVIA.AEC_GRID()
        Me.GroupBox2 = New GroupBox()
        Me.Opt_gm0807 = New RadioButton()
        Me.Opt_gm0808 = New RadioButton()
        Me.GroupBox50 = New GroupBox()
        Me.Panel191 = New Panel()
        Me.Label99 = New Label()
        Me.Txt_gm0807 = New TextBox()
        Me.Label101 = New Label()
        Me.Chk_gm0810 = New CheckBox()
        Me.Txt_gm0808 = New TextBox()
        Me.Label100 = New Label()
        Me.GroupBox34 = New GroupBox()
        Me.Label624 = New Label()
        Me.Txt_gm0809 = New TextBox()
        Me.Label627 = New Label()
        Me.Cmb_gm0801 = New ComboBox()
        Me.GroupBox65 = New GroupBox()
        Me.Label705 = New Label()
        Me.Label150 = New Label()
        Me.Label149 = New Label()
        Me.Label147 = New Label()
        Me.Txt_gm0804 = New TextBox()
        Me.Txt_gm0805 = New TextBox()
        Me.Txt_gm0806 = New TextBox()
        Me.Label146 = New Label()
        Me.Label148 = New Label()
        Me.Gpb_gm0800 = New GroupBox()
        Me.GroupBox7 = New GroupBox()
        Me.Opt_gm0800 = New RadioButton()
        Me.Opt_gm0801 = New RadioButton()
        Me.Gpb_gm0810 = New GroupBox()
        Me.Opt_gm0802 = New RadioButton()
        Me.Opt_gm0803 = New RadioButton()
        Me.Gpb_gm0815 = New GroupBox()
        Me.Label625 = New Label()
        Me.Label626 = New Label()
        Me.Label91 = New Label()
        Me.Label76 = New Label()
        Me.Txt_gm0800 = New TextBox()
        Me.Txt_gm0801 = New TextBox()
        Me.Txt_gm0802 = New TextBox()
        Me.Label10 = New Label()
        Me.Label92 = New Label()
        Me.Gpb_gm0802 = New GroupBox()
        Me.GroupBox48 = New GroupBox()
        Me.Opt_gm0805 = New RadioButton()
        Me.Opt_gm0806 = New RadioButton()
        Me.Gpb_gm0814 = New GroupBox()
        Me.Label98 = New Label()
        Me.Txt_gm0803 = New TextBox()
        Me.GroupBox45 = New GroupBox()
        Me.Opt_gm0804 = New RadioButton()
        Me.Tab_P040 = New TabPage()
        Me.Bt_Help0801 = New Button()
        Me.Bt_Help0403 = New Button()
        Me.GroupBox30 = New GroupBox()
        Me.Gpb_gm0400 = New GroupBox()
        Me.Opt_gm0830 = New RadioButton()
        Me.Opt_gm0831 = New RadioButton()
        Me.Opt_gm0832 = New RadioButton()
        Me.Panel188 = New Panel()
        Me.Pnl_gm0850 = New Panel()
        Me.Label829 = New Label()
        Me.Label830 = New Label()
        Me.Label831 = New Label()
        Me.Pnl_gm0851 = New Panel()
        Me.Label832 = New Label()
        Me.Label827 = New Label()
        Me.Label826 = New Label()
        Me.Label828 = New Label()
        Me.Gpb_gm0854 = New GroupBox()
        Me.Opt_gm0833 = New RadioButton()
        Me.Opt_gm0834 = New RadioButton()
        Me.Opt_gm0835 = New RadioButton()
        Me.Panel46 = New Panel()
        Me.Pnl_gm0860 = New Panel()
        Me.Label846 = New Label()
        Me.Label847 = New Label()
        Me.Label848 = New Label()
        Me.Label849 = New Label()
        Me.Label850 = New Label()
        Me.Label851 = New Label()
        Me.Label852 = New Label()
        Me.Panel190 = New Panel()
        Me.Panel9 = New Panel()
        Me.Pnl_gm0862 = New Panel()
        Me.Label833 = New Label()
        Me.GroupBox17 = New GroupBox()
        Me.Cmb_gm0800 = New ComboBox()
        Me.Panel7 = New Panel()
        Me.Label834 = New Label()
        Me.Pnl_gm0861 = New Panel()
        Me.Label853 = New Label()
        Me.Label843 = New Label()
        Me.Label844 = New Label()
        Me.Label845 = New Label()
        Me.Panel8 = New Panel()
        Me.Label835 = New Label()
        Me.Label836 = New Label()
        Me.Label838 = New Label()
        Me.Label839 = New Label()
        Me.Label840 = New Label()
        Me.Label841 = New Label()
        Me.Label842 = New Label()
        Me.GroupBox26 = New GroupBox()
        Me.GroupBox31 = New GroupBox()
        Me.Label61 = New Label()
        Me.Label62 = New Label()
        Me.Txt_gm0823 = New TextBox()
        Me.Txt_gm0824 = New TextBox()
        Me.GroupBox20 = New GroupBox()
        Me.Label623 = New Label()
        Me.Label622 = New Label()
        Me.Txt_gm0825 = New TextBox()
        Me.Txt_gm0826 = New TextBox()
        Me.GroupBox68 = New GroupBox()
        Me.Label167 = New Label()
        Me.Label168 = New Label()
        Me.Label746 = New Label()
        Me.Txt_gm0821 = New TextBox()
        Me.Txt_gm0822 = New TextBox()
        Me.GroupBox76 = New GroupBox()
        Me.Label778 = New Label()
        Me.Label779 = New Label()
        Me.Label780 = New Label()
        Me.Label85 = New Label()
        Me.Txt_gm0828 = New TextBox()
        Me.Txt_gm0829 = New TextBox()
        Me.Txt_gm0830 = New TextBox()
        Me.Label256 = New Label()
        Me.Label271 = New Label()
        Me.GroupBox69 = New GroupBox()
        Me.Label811 = New Label()
        Me.Txt_gm0827 = New TextBox()
        Me.Label812 = New Label()
        Me.Label813 = New Label()
        Me.Label814 = New Label()
        Me.Panel49 = New Panel()
        Me.Label735 = New Label()
        Me.Txt_gm0820 = New TextBox()
        Me.Label170 = New Label()
        Me.Tab_P081 = New TabPage()
        Me.Bt_Help0802 = New Button()
        Me.GroupBox8 = New GroupBox()
        Me.Txt_gm0840 = New TextBox()
        Me.GroupBox9 = New GroupBox()
        Me.Pnl_gm0004 = New Panel()
        Me.Opt_gm0866 = New RadioButton()
        Me.Txt_gm0841 = New TextBox()
        Me.Opt_gm0867 = New RadioButton()
        Me.Opt_gm0868 = New RadioButton()
        Me.Opt_gm0869 = New RadioButton()
        Me.Lbl_gm0001 = New Label()
        Me.GroupBox10 = New GroupBox()
        Me.Opt_gm0864 = New RadioButton()
        Me.Opt_gm0865 = New RadioButton()
        Me.Gpb_gm0853 = New GroupBox()
        Me.Gpb_gm0855 = New GroupBox()
        Me.Opt_gm0860 = New RadioButton()
        Me.Opt_gm0861 = New RadioButton()
        Me.Opt_gm0862 = New RadioButton()
        Me.Opt_gm0863 = New RadioButton()
        Me.Gpb_gm0856 = New GroupBox()
        Me.Chk_gm0860 = New CheckBox()
        Me.Chk_gm0861 = New CheckBox()
        Me.Pic_gm0800 = New PictureBox()
        Me.Gpb_gm0850 = New GroupBox()
        Me.Gpb_gm0851 = New GroupBox()
        Me.Opt_gm0850 = New RadioButton()
        Me.Opt_gm0851 = New RadioButton()
        Me.Gpb_gm0852 = New GroupBox()
        Me.Opt_gm0852 = New RadioButton()
        Me.Opt_gm0853 = New RadioButton()
        Me.Tab_P082 = New TabPage()
        Me.GroupBox83 = New GroupBox()
        Me.GroupBox37 = New GroupBox()
        Me.Opt_gm0880 = New RadioButton()
        Me.Opt_gm0881 = New RadioButton()
        Me.GroupBox98 = New GroupBox()
        Me.Label577 = New Label()
        Me.Label579 = New Label()
        Me.Label580 = New Label()
        Me.Pnl_gm0800 = New Panel()
        Me.Label582 = New Label()
        Me.Txt_gm0850 = New TextBox()
        Me.Txt_gm0851 = New TextBox()
        Me.Txt_gm0852 = New TextBox()
        Me.Pnl_gm0801 = New Panel()
        Me.Label586 = New Label()
        Me.Txt_gm0853 = New TextBox()
        Me.Txt_gm0854 = New TextBox()
        Me.Txt_gm0855 = New TextBox()
        Me.Pnl_gm0880 = New Panel()
        Me.Label576 = New Label()
        Me.Txt_gm0856 = New TextBox()
        Me.Label285 = New Label()
        Me.Label282 = New Label()
        Me.Label283 = New Label()
        Me.Panel50 = New Panel()
        Me.Label287 = New Label()
        Me.Txt_gm0857 = New TextBox()
        Me.Label289 = New Label()
        Me.Gpb_gm0880 = New GroupBox()
        Me.Label578 = New Label()
        Me.Txt_gm0858 = New TextBox()
        Me.Label585 = New Label()
        Me.Txt_gm0859 = New TextBox()
        Me.Label587 = New Label()
        Me.Label588 = New Label()
        Me.Txt_gm0860 = New TextBox()
        Me.Btn_gm0800 = New Button()
        Me.Label583 = New Label()
        Me.Lbl_gm0800 = New Label()
        Me.Label581 = New Label()
        Me.Txt_gm0861 = New TextBox()
        Me.Btn_gm0801 = New Button()
        Me.Label584 = New Label()
        Me.Lbl_gm0801 = New Label()
        Me.Gpb_gm0881 = New GroupBox()
        Me.Label273 = New Label()
        Me.Txt_gm0862 = New TextBox()
        Me.Label274 = New Label()
        Me.Label275 = New Label()
        Me.Txt_gm0863 = New TextBox()
        Me.Label277 = New Label()
        Me.Label279 = New Label()
        Me.Txt_gm0864 = New TextBox()
        Me.Label280 = New Label()
        Me.Pic_gm0801 = New PictureBox()
        Me.Tab_P083 = New TabPage()
        Me.Bt_Help0803 = New Button()
        Me.Gpb_gm0718 = New GroupBox()
        Me.Opt_gm0816 = New RadioButton()
        Me.Opt_gm0817 = New RadioButton()
        Me.Gpb_gm0816 = New GroupBox()
        Me.GroupBox46 = New GroupBox()
        Me.Opt_gm0810 = New RadioButton()
        Me.Opt_gm0811 = New RadioButton()
        Me.Opt_gm0812 = New RadioButton()
        Me.Gpb_gm0818 = New GroupBox()
        Me.Label687 = New Label()
        Me.Label688 = New Label()
        Me.Label689 = New Label()
        Me.Label690 = New Label()
        Me.Txt_gm0813 = New TextBox()
        Me.Txt_gm0814 = New TextBox()
        Me.Txt_gm0815 = New TextBox()
        Me.Label691 = New Label()
        Me.Label678 = New Label()
        Me.Gpb_gm0817 = New GroupBox()
        Me.Opt_gm0813 = New RadioButton()
        Me.Opt_gm0814 = New RadioButton()
        Me.Opt_gm0815 = New RadioButton()
        Me.Gpb_gm0819 = New GroupBox()
        Me.Label636 = New Label()
        Me.Label637 = New Label()
        Me.Label638 = New Label()
        Me.Label639 = New Label()
        Me.Txt_gm0810 = New TextBox()
        Me.Txt_gm0811 = New TextBox()
        Me.Txt_gm0812 = New TextBox()
        Me.Label640 = New Label()
        Me.Label641 = New Label()
        Me.GroupBox1 = New GroupBox()
        Me.Opt_gm0818 = New RadioButton()
        Me.Opt_gm0819 = New RadioButton()
        Me.GroupBox3 = New GroupBox()
        Me.Opt_gm0820 = New RadioButton()
        Me.Opt_gm0821 = New RadioButton()
        Me.GroupBox4 = New GroupBox()
        Me.GroupBox5 = New GroupBox()
        Me.Label9 = New Label()
        Me.Label11 = New Label()
        Me.Label12 = New Label()
        Me.Label1 = New Label()
        Me.Txt_gm0831 = New TextBox()
        Me.Txt_gm0832 = New TextBox()
        Me.Txt_gm0833 = New TextBox()
        Me.Panel2 = New Panel()
        Me.Opt_gm0836 = New RadioButton()
        Me.Opt_gm0837 = New RadioButton()
        Me.Panel1 = New Panel()
        Me.GroupBox6 = New GroupBox()
        Me.RadioButton1 = New RadioButton()
        Me.RadioButton2 = New RadioButton()
        Me.GroupBox11 = New GroupBox()
        Me.GroupBox12 = New GroupBox()
        Me.Label2 = New Label()
        Me.Panel3 = New Panel()
        Me.RadioButton3 = New RadioButton()
        Me.RadioButton4 = New RadioButton()
        Me.Panel4 = New Panel()
        Me.Label3 = New Label()
        Me.TextBox1 = New TextBox()
        Me.TextBox2 = New TextBox()
        Me.Label4 = New Label()
        Me.Label5 = New Label()
        Me.TextBox3 = New TextBox()
        Me.GroupBox13 = New GroupBox()
        Me.Label6 = New Label()
        Me.Label7 = New Label()
        Me.Label8 = New Label()
        Me.TextBox4 = New TextBox()
        Me.Label13 = New Label()
        Me.GroupBox14 = New GroupBox()
        Me.Label14 = New Label()
        Me.TextBox5 = New TextBox()
        Me.TextBox6 = New TextBox()
        Me.Label15 = New Label()
        Me.Label16 = New Label()
        Me.GroupBox15 = New GroupBox()
        Me.GroupBox16 = New GroupBox()
        Me.Label17 = New Label()
        Me.Panel5 = New Panel()
        Me.RadioButton5 = New RadioButton()
        Me.RadioButton6 = New RadioButton()
        Me.Panel6 = New Panel()
        Me.Label18 = New Label()
        Me.TextBox7 = New TextBox()
        Me.TextBox8 = New TextBox()
        Me.Label19 = New Label()
        Me.Label20 = New Label()
        Me.TextBox9 = New TextBox()
        Me.GroupBox18 = New GroupBox()
        Me.Label21 = New Label()
        Me.Label22 = New Label()
        Me.Label23 = New Label()
        Me.TextBox10 = New TextBox()
        Me.Label24 = New Label()
        Me.GroupBox19 = New GroupBox()
        Me.Label25 = New Label()
        Me.TextBox11 = New TextBox()
        Me.TextBox12 = New TextBox()
        Me.Label26 = New Label()
        Me.Label27 = New Label()
        Me.SuspendLayout()
        'ImageList1（check_off / check_onn：空の画像）
        Me.ImageList1.Images.Add("check_off.png", New Bitmap(16, 16))
        Me.ImageList1.Images.Add("check_onn.png", New Bitmap(16, 16))

        'Tab_C008
        Me.Tab_C008.Controls.Add(Me.Tab_P080)
        Me.Tab_C008.Controls.Add(Me.Tab_P040)
        Me.Tab_C008.Controls.Add(Me.Tab_P081)
        Me.Tab_C008.Controls.Add(Me.Tab_P082)
        Me.Tab_C008.Controls.Add(Me.Tab_P083)
        Me.Tab_C008.ItemSize = New Size(160, 24)
        Me.Tab_C008.Name = "Tab_C008"
        Me.Tab_C008.Size = New Size(944, 566)
        Me.Tab_C008.SizeMode = TabSizeMode.Fixed

        'Tab_P080
        Me.Tab_P080.Controls.Add(Me.Bt_Help0800)
        Me.Tab_P080.Controls.Add(Me.GroupBox63)
        Me.Tab_P080.Controls.Add(Me.GroupBox2)
        Me.Tab_P080.Controls.Add(Me.GroupBox50)
        Me.Tab_P080.Controls.Add(Me.GroupBox34)
        Me.Tab_P080.Controls.Add(Me.GroupBox65)
        Me.Tab_P080.Controls.Add(Me.Gpb_gm0800)
        Me.Tab_P080.Controls.Add(Me.Gpb_gm0802)
        Me.Tab_P080.Controls.Add(Me.GroupBox45)
        Me.Tab_P080.Name = "Tab_P080"
        Me.Tab_P080.Text = "計算方法"

        'Bt_Help0800
        Me.Bt_Help0800.Location = New Point(863, 4)
        Me.Bt_Help0800.Name = "Bt_Help0800"
        Me.Bt_Help0800.Size = New Size(60, 22)
        Me.Bt_Help0800.Text = "ヘルプ"
        Me.Bt_Help0800.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))

        'GroupBox63
        Me.GroupBox63.Controls.Add(Me.GridofCalJoken)
        Me.GroupBox63.Location = New Point(6, 6)
        Me.GroupBox63.Name = "GroupBox63"
        Me.GroupBox63.Size = New Size(456, 140)
        Me.GroupBox63.Text = "検討する計算方法"

        'GridofCalJoken　行・列・大きさは Set_Grid_CalJoken（FrmM_CalJkn.3.vb）が決める
        Me.GridofCalJoken.Location = New Point(12, 26)
        Me.GridofCalJoken.Name = "GridofCalJoken"
        Me.GridofCalJoken.Size = New Size(282, 106)
        Me.GridofCalJoken.AEC_CellColorCheckOn = Color.LightGreen
        Me.GridofCalJoken.AEC_Img_Click_Flg = True
        Me.GridofCalJoken.AllowUserToAddRows = False
        Me.GridofCalJoken.AllowUserToDeleteRows = False
        Me.GridofCalJoken.AllowUserToResizeColumns = False
        Me.GridofCalJoken.AllowUserToResizeRows = False

        'GroupBox2
        Me.GroupBox2.Controls.Add(Me.Opt_gm0807)
        Me.GroupBox2.Controls.Add(Me.Opt_gm0808)
        Me.GroupBox2.Location = New Point(6, 150)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New Size(456, 52)
        Me.GroupBox2.Text = "根入れ長の求め方"

        'Opt_gm0807
        Me.Opt_gm0807.AutoSize = True
        Me.Opt_gm0807.Location = New Point(12, 22)
        Me.Opt_gm0807.Name = "Opt_gm0807"
        Me.Opt_gm0807.Text = "根入れ長を入力"

        'Opt_gm0808
        Me.Opt_gm0808.AutoSize = True
        Me.Opt_gm0808.Location = New Point(220, 22)
        Me.Opt_gm0808.Name = "Opt_gm0808"
        Me.Opt_gm0808.Text = "内部摩擦角を入力"

        'GroupBox50
        Me.GroupBox50.Controls.Add(Me.Panel191)
        Me.GroupBox50.Location = New Point(6, 206)
        Me.GroupBox50.Name = "GroupBox50"
        Me.GroupBox50.Size = New Size(456, 92)
        Me.GroupBox50.Text = "根入れ長"

        'Panel191
        Me.Panel191.Controls.Add(Me.Label99)
        Me.Panel191.Controls.Add(Me.Txt_gm0807)
        Me.Panel191.Controls.Add(Me.Label101)
        Me.Panel191.Controls.Add(Me.Chk_gm0810)
        Me.Panel191.Controls.Add(Me.Txt_gm0808)
        Me.Panel191.Controls.Add(Me.Label100)
        Me.Panel191.Location = New Point(6, 20)
        Me.Panel191.Name = "Panel191"
        Me.Panel191.Size = New Size(444, 66)

        'Label99
        Me.Label99.AutoSize = True
        Me.Label99.Location = New Point(4, 8)
        Me.Label99.Name = "Label99"
        Me.Label99.Text = "根入れ長丸め単位"

        'Txt_gm0807
        Me.Txt_gm0807.Location = New Point(220, 4)
        Me.Txt_gm0807.Name = "Txt_gm0807"
        Me.Txt_gm0807.Size = New Size(80, 22)
        Me.Txt_gm0807.TextAlign = HorizontalAlignment.Right

        'Label101
        Me.Label101.AutoSize = True
        Me.Label101.Location = New Point(306, 8)
        Me.Label101.Name = "Label101"
        Me.Label101.Text = "(m)"

        'Chk_gm0810
        Me.Chk_gm0810.AutoSize = True
        Me.Chk_gm0810.Location = New Point(4, 36)
        Me.Chk_gm0810.Name = "Chk_gm0810"
        Me.Chk_gm0810.Text = "根入れ深度を指定する"

        'Txt_gm0808
        Me.Txt_gm0808.Location = New Point(220, 34)
        Me.Txt_gm0808.Name = "Txt_gm0808"
        Me.Txt_gm0808.Size = New Size(80, 22)
        Me.Txt_gm0808.TextAlign = HorizontalAlignment.Right

        'Label100
        Me.Label100.AutoSize = True
        Me.Label100.Location = New Point(306, 38)
        Me.Label100.Name = "Label100"
        Me.Label100.Text = "(m)"

        'GroupBox34
        Me.GroupBox34.Controls.Add(Me.Label624)
        Me.GroupBox34.Controls.Add(Me.Txt_gm0809)
        Me.GroupBox34.Controls.Add(Me.Label627)
        Me.GroupBox34.Controls.Add(Me.Cmb_gm0801)
        Me.GroupBox34.Location = New Point(6, 302)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New Size(456, 84)
        Me.GroupBox34.Text = "計算定数"

        'Label624
        Me.Label624.AutoSize = True
        Me.Label624.Location = New Point(10, 26)
        Me.Label624.Name = "Label624"
        Me.Label624.Text = "大堀らの方法　補正係数 α"

        'Txt_gm0809
        Me.Txt_gm0809.Location = New Point(300, 22)
        Me.Txt_gm0809.Name = "Txt_gm0809"
        Me.Txt_gm0809.Size = New Size(80, 22)
        Me.Txt_gm0809.TextAlign = HorizontalAlignment.Right

        'Label627
        Me.Label627.AutoSize = True
        Me.Label627.Location = New Point(10, 56)
        Me.Label627.Name = "Label627"
        Me.Label627.Text = "収束判定値"

        'Cmb_gm0801
        Me.Cmb_gm0801.Location = New Point(300, 52)
        Me.Cmb_gm0801.Name = "Cmb_gm0801"
        Me.Cmb_gm0801.Size = New Size(120, 23)
        Me.Cmb_gm0801.DropDownStyle = ComboBoxStyle.DropDownList

        'GroupBox65
        Me.GroupBox65.Controls.Add(Me.Label705)
        Me.GroupBox65.Controls.Add(Me.Label150)
        Me.GroupBox65.Controls.Add(Me.Label149)
        Me.GroupBox65.Controls.Add(Me.Label147)
        Me.GroupBox65.Controls.Add(Me.Txt_gm0804)
        Me.GroupBox65.Controls.Add(Me.Txt_gm0805)
        Me.GroupBox65.Controls.Add(Me.Txt_gm0806)
        Me.GroupBox65.Controls.Add(Me.Label146)
        Me.GroupBox65.Controls.Add(Me.Label148)
        Me.GroupBox65.Location = New Point(6, 390)
        Me.GroupBox65.Name = "GroupBox65"
        Me.GroupBox65.Size = New Size(456, 100)
        Me.GroupBox65.Text = "セルの計算法（矢板変位）"

        'Label705
        Me.Label705.AutoSize = True
        Me.Label705.Location = New Point(200, 24)
        Me.Label705.Name = "Label705"
        Me.Label705.Text = "常時"

        'Label150
        Me.Label150.AutoSize = True
        Me.Label150.Location = New Point(270, 24)
        Me.Label150.Name = "Label150"
        Me.Label150.Text = "地震時"

        'Label149
        Me.Label149.AutoSize = True
        Me.Label149.Location = New Point(340, 24)
        Me.Label149.Name = "Label149"
        Me.Label149.Text = "津波時"

        'Label147
        Me.Label147.AutoSize = True
        Me.Label147.Location = New Point(8, 50)
        Me.Label147.Name = "Label147"
        Me.Label147.Text = "矢板頭部の許容水平変位量"

        'Txt_gm0804
        Me.Txt_gm0804.Location = New Point(200, 46)
        Me.Txt_gm0804.Name = "Txt_gm0804"
        Me.Txt_gm0804.Size = New Size(66, 22)
        Me.Txt_gm0804.TextAlign = HorizontalAlignment.Right

        'Txt_gm0805
        Me.Txt_gm0805.Location = New Point(270, 46)
        Me.Txt_gm0805.Name = "Txt_gm0805"
        Me.Txt_gm0805.Size = New Size(66, 22)
        Me.Txt_gm0805.TextAlign = HorizontalAlignment.Right

        'Txt_gm0806
        Me.Txt_gm0806.Location = New Point(340, 46)
        Me.Txt_gm0806.Name = "Txt_gm0806"
        Me.Txt_gm0806.Size = New Size(66, 22)
        Me.Txt_gm0806.TextAlign = HorizontalAlignment.Right

        'Label146
        Me.Label146.AutoSize = True
        Me.Label146.Location = New Point(410, 50)
        Me.Label146.Name = "Label146"
        Me.Label146.Text = "(m)"

        'Label148
        Me.Label148.AutoSize = True
        Me.Label148.Name = "Label148"

        'Gpb_gm0800
        Me.Gpb_gm0800.Controls.Add(Me.GroupBox7)
        Me.Gpb_gm0800.Location = New Point(468, 30)
        Me.Gpb_gm0800.Name = "Gpb_gm0800"
        Me.Gpb_gm0800.Size = New Size(462, 236)
        Me.Gpb_gm0800.Text = "仮想ばり法"

        'GroupBox7
        Me.GroupBox7.Controls.Add(Me.Opt_gm0800)
        Me.GroupBox7.Controls.Add(Me.Opt_gm0801)
        Me.GroupBox7.Controls.Add(Me.Gpb_gm0810)
        Me.GroupBox7.Location = New Point(8, 22)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New Size(446, 206)
        Me.GroupBox7.Text = "モーメントの計算範囲"

        'Opt_gm0800
        Me.Opt_gm0800.AutoSize = True
        Me.Opt_gm0800.Location = New Point(12, 24)
        Me.Opt_gm0800.Name = "Opt_gm0800"
        Me.Opt_gm0800.Text = "仮想海底面まで"

        'Opt_gm0801
        Me.Opt_gm0801.AutoSize = True
        Me.Opt_gm0801.Location = New Point(220, 24)
        Me.Opt_gm0801.Name = "Opt_gm0801"
        Me.Opt_gm0801.Text = "海底面まで"

        'Gpb_gm0810
        Me.Gpb_gm0810.Controls.Add(Me.Opt_gm0802)
        Me.Gpb_gm0810.Controls.Add(Me.Opt_gm0803)
        Me.Gpb_gm0810.Controls.Add(Me.Gpb_gm0815)
        Me.Gpb_gm0810.Location = New Point(8, 52)
        Me.Gpb_gm0810.Name = "Gpb_gm0810"
        Me.Gpb_gm0810.Size = New Size(430, 146)
        Me.Gpb_gm0810.Text = "仮想海底面の設定"

        'Opt_gm0802
        Me.Opt_gm0802.AutoSize = True
        Me.Opt_gm0802.Location = New Point(12, 24)
        Me.Opt_gm0802.Name = "Opt_gm0802"
        Me.Opt_gm0802.Text = "自動設定"

        'Opt_gm0803
        Me.Opt_gm0803.AutoSize = True
        Me.Opt_gm0803.Location = New Point(220, 24)
        Me.Opt_gm0803.Name = "Opt_gm0803"
        Me.Opt_gm0803.Text = "任意指定"

        'Gpb_gm0815
        Me.Gpb_gm0815.Controls.Add(Me.Label625)
        Me.Gpb_gm0815.Controls.Add(Me.Label626)
        Me.Gpb_gm0815.Controls.Add(Me.Label91)
        Me.Gpb_gm0815.Controls.Add(Me.Label76)
        Me.Gpb_gm0815.Controls.Add(Me.Txt_gm0800)
        Me.Gpb_gm0815.Controls.Add(Me.Txt_gm0801)
        Me.Gpb_gm0815.Controls.Add(Me.Txt_gm0802)
        Me.Gpb_gm0815.Controls.Add(Me.Label10)
        Me.Gpb_gm0815.Controls.Add(Me.Label92)
        Me.Gpb_gm0815.Location = New Point(8, 52)
        Me.Gpb_gm0815.Name = "Gpb_gm0815"
        Me.Gpb_gm0815.Size = New Size(414, 86)
        Me.Gpb_gm0815.Text = "仮想海底面（任意指定）"

        'Label625
        Me.Label625.AutoSize = True
        Me.Label625.Location = New Point(130, 22)
        Me.Label625.Name = "Label625"
        Me.Label625.Text = "常時"

        'Label626
        Me.Label626.AutoSize = True
        Me.Label626.Location = New Point(200, 22)
        Me.Label626.Name = "Label626"
        Me.Label626.Text = "地震時"

        'Label91
        Me.Label91.AutoSize = True
        Me.Label91.Location = New Point(270, 22)
        Me.Label91.Name = "Label91"
        Me.Label91.Text = "津波時"

        'Label76
        Me.Label76.AutoSize = True
        Me.Label76.Location = New Point(8, 46)
        Me.Label76.Name = "Label76"
        Me.Label76.Text = "仮想海底面"

        'Txt_gm0800
        Me.Txt_gm0800.Location = New Point(130, 42)
        Me.Txt_gm0800.Name = "Txt_gm0800"
        Me.Txt_gm0800.Size = New Size(66, 22)
        Me.Txt_gm0800.TextAlign = HorizontalAlignment.Right

        'Txt_gm0801
        Me.Txt_gm0801.Location = New Point(200, 42)
        Me.Txt_gm0801.Name = "Txt_gm0801"
        Me.Txt_gm0801.Size = New Size(66, 22)
        Me.Txt_gm0801.TextAlign = HorizontalAlignment.Right

        'Txt_gm0802
        Me.Txt_gm0802.Location = New Point(270, 42)
        Me.Txt_gm0802.Name = "Txt_gm0802"
        Me.Txt_gm0802.Size = New Size(66, 22)
        Me.Txt_gm0802.TextAlign = HorizontalAlignment.Right

        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Location = New Point(340, 46)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "(m)"

        'Label92
        Me.Label92.AutoSize = True
        Me.Label92.Name = "Label92"

        'Gpb_gm0802
        Me.Gpb_gm0802.Controls.Add(Me.GroupBox48)
        Me.Gpb_gm0802.Controls.Add(Me.Gpb_gm0814)
        Me.Gpb_gm0802.Location = New Point(468, 272)
        Me.Gpb_gm0802.Name = "Gpb_gm0802"
        Me.Gpb_gm0802.Size = New Size(462, 112)
        Me.Gpb_gm0802.Text = "ロウの方法"

        'GroupBox48
        Me.GroupBox48.Controls.Add(Me.Opt_gm0805)
        Me.GroupBox48.Controls.Add(Me.Opt_gm0806)
        Me.GroupBox48.Location = New Point(8, 20)
        Me.GroupBox48.Name = "GroupBox48"
        Me.GroupBox48.Size = New Size(446, 46)

        'Opt_gm0805
        Me.Opt_gm0805.AutoSize = True
        Me.Opt_gm0805.Location = New Point(12, 16)
        Me.Opt_gm0805.Name = "Opt_gm0805"
        Me.Opt_gm0805.Text = "方法１"

        'Opt_gm0806
        Me.Opt_gm0806.AutoSize = True
        Me.Opt_gm0806.Location = New Point(220, 16)
        Me.Opt_gm0806.Name = "Opt_gm0806"
        Me.Opt_gm0806.Text = "方法２"

        'Gpb_gm0814
        Me.Gpb_gm0814.Controls.Add(Me.Label98)
        Me.Gpb_gm0814.Controls.Add(Me.Txt_gm0803)
        Me.Gpb_gm0814.Location = New Point(8, 66)
        Me.Gpb_gm0814.Name = "Gpb_gm0814"
        Me.Gpb_gm0814.Size = New Size(446, 40)

        'Label98
        Me.Label98.AutoSize = True
        Me.Label98.Location = New Point(10, 16)
        Me.Label98.Name = "Label98"
        Me.Label98.Text = "相対剛比 L/h"

        'Txt_gm0803
        Me.Txt_gm0803.Location = New Point(220, 12)
        Me.Txt_gm0803.Name = "Txt_gm0803"
        Me.Txt_gm0803.Size = New Size(80, 22)
        Me.Txt_gm0803.TextAlign = HorizontalAlignment.Right

        'GroupBox45　Set_Control_Cal で非表示
        Me.GroupBox45.Controls.Add(Me.Opt_gm0804)
        Me.GroupBox45.Location = New Point(468, 390)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.Size = New Size(462, 50)
        Me.GroupBox45.Text = "根入れ安全率"

        'Opt_gm0804
        Me.Opt_gm0804.AutoSize = True
        Me.Opt_gm0804.Location = New Point(12, 22)
        Me.Opt_gm0804.Name = "Opt_gm0804"
        Me.Opt_gm0804.Text = "根入れ安全率を指定"

        'Tab_P040
        Me.Tab_P040.Controls.Add(Me.Bt_Help0801)
        Me.Tab_P040.Controls.Add(Me.Bt_Help0403)
        Me.Tab_P040.Controls.Add(Me.GroupBox30)
        Me.Tab_P040.Controls.Add(Me.GroupBox26)
        Me.Tab_P040.Controls.Add(Me.GroupBox68)
        Me.Tab_P040.Controls.Add(Me.GroupBox76)
        Me.Tab_P040.Controls.Add(Me.GroupBox69)
        Me.Tab_P040.Controls.Add(Me.Panel49)
        Me.Tab_P040.Name = "Tab_P040"
        Me.Tab_P040.Text = "土圧"

        'Bt_Help0801
        Me.Bt_Help0801.Location = New Point(863, 4)
        Me.Bt_Help0801.Name = "Bt_Help0801"
        Me.Bt_Help0801.Size = New Size(60, 22)
        Me.Bt_Help0801.Text = "ヘルプ"
        Me.Bt_Help0801.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))

        'Bt_Help0403　処理なし（HlpNm(4,3) も空）。Bt_Help0801 の下に重ねる
        Me.Bt_Help0403.Location = New Point(863, 4)
        Me.Bt_Help0403.Name = "Bt_Help0403"
        Me.Bt_Help0403.Size = New Size(60, 22)
        Me.Bt_Help0403.Text = "ヘルプ"
        Me.Bt_Help0403.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))

        'GroupBox30
        Me.GroupBox30.Controls.Add(Me.Gpb_gm0400)
        Me.GroupBox30.Controls.Add(Me.Gpb_gm0854)
        Me.GroupBox30.Location = New Point(6, 6)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New Size(456, 440)
        Me.GroupBox30.Text = "粘性土の土圧計算"

        'Gpb_gm0400
        Me.Gpb_gm0400.Controls.Add(Me.Opt_gm0830)
        Me.Gpb_gm0400.Controls.Add(Me.Opt_gm0831)
        Me.Gpb_gm0400.Controls.Add(Me.Opt_gm0832)
        Me.Gpb_gm0400.Controls.Add(Me.Panel188)
        Me.Gpb_gm0400.Location = New Point(8, 22)
        Me.Gpb_gm0400.Name = "Gpb_gm0400"
        Me.Gpb_gm0400.Size = New Size(440, 150)
        Me.Gpb_gm0400.Text = "永続状態"

        'Opt_gm0830
        Me.Opt_gm0830.AutoSize = True
        Me.Opt_gm0830.Location = New Point(12, 24)
        Me.Opt_gm0830.Name = "Opt_gm0830"
        Me.Opt_gm0830.Text = "①と②の大きい方"

        'Opt_gm0831
        Me.Opt_gm0831.AutoSize = True
        Me.Opt_gm0831.Location = New Point(220, 24)
        Me.Opt_gm0831.Name = "Opt_gm0831"
        Me.Opt_gm0831.Text = "①のみ"

        'Opt_gm0832
        Me.Opt_gm0832.AutoSize = True
        Me.Opt_gm0832.Location = New Point(330, 24)
        Me.Opt_gm0832.Name = "Opt_gm0832"
        Me.Opt_gm0832.Text = "②のみ"

        'Panel188
        Me.Panel188.Controls.Add(Me.Pnl_gm0850)
        Me.Panel188.Controls.Add(Me.Pnl_gm0851)
        Me.Panel188.Location = New Point(8, 52)
        Me.Panel188.Name = "Panel188"
        Me.Panel188.Size = New Size(424, 90)

        'Pnl_gm0850
        Me.Pnl_gm0850.Controls.Add(Me.Label829)
        Me.Pnl_gm0850.Controls.Add(Me.Label830)
        Me.Pnl_gm0850.Controls.Add(Me.Label831)
        Me.Pnl_gm0850.Location = New Point(0, 0)
        Me.Pnl_gm0850.Name = "Pnl_gm0850"
        Me.Pnl_gm0850.Size = New Size(424, 42)

        'Label829
        Me.Label829.AutoSize = True
        Me.Label829.Location = New Point(4, 4)
        Me.Label829.Name = "Label829"
        Me.Label829.Text = "①"

        'Label830
        Me.Label830.AutoSize = True
        Me.Label830.Location = New Point(30, 4)
        Me.Label830.Name = "Label830"
        Me.Label830.Text = "土圧強度式①"

        'Label831
        Me.Label831.AutoSize = True
        Me.Label831.Name = "Label831"

        'Pnl_gm0851
        Me.Pnl_gm0851.Controls.Add(Me.Label832)
        Me.Pnl_gm0851.Controls.Add(Me.Label827)
        Me.Pnl_gm0851.Controls.Add(Me.Label826)
        Me.Pnl_gm0851.Controls.Add(Me.Label828)
        Me.Pnl_gm0851.Location = New Point(0, 46)
        Me.Pnl_gm0851.Name = "Pnl_gm0851"
        Me.Pnl_gm0851.Size = New Size(424, 42)

        'Label832
        Me.Label832.AutoSize = True
        Me.Label832.Location = New Point(4, 4)
        Me.Label832.Name = "Label832"
        Me.Label832.Text = "②"

        'Label827
        Me.Label827.AutoSize = True
        Me.Label827.Location = New Point(30, 4)
        Me.Label827.Name = "Label827"
        Me.Label827.Text = "土圧強度式②"

        'Label826
        Me.Label826.AutoSize = True
        Me.Label826.Name = "Label826"

        'Label828
        Me.Label828.AutoSize = True
        Me.Label828.Name = "Label828"

        'Gpb_gm0854
        Me.Gpb_gm0854.Controls.Add(Me.Opt_gm0833)
        Me.Gpb_gm0854.Controls.Add(Me.Opt_gm0834)
        Me.Gpb_gm0854.Controls.Add(Me.Opt_gm0835)
        Me.Gpb_gm0854.Controls.Add(Me.Panel46)
        Me.Gpb_gm0854.Location = New Point(8, 180)
        Me.Gpb_gm0854.Name = "Gpb_gm0854"
        Me.Gpb_gm0854.Size = New Size(440, 252)
        Me.Gpb_gm0854.Text = "L1地震動"

        'Opt_gm0833
        Me.Opt_gm0833.AutoSize = True
        Me.Opt_gm0833.Location = New Point(12, 24)
        Me.Opt_gm0833.Name = "Opt_gm0833"
        Me.Opt_gm0833.Text = "①と②の大きい方"

        'Opt_gm0834
        Me.Opt_gm0834.AutoSize = True
        Me.Opt_gm0834.Location = New Point(220, 24)
        Me.Opt_gm0834.Name = "Opt_gm0834"
        Me.Opt_gm0834.Text = "①のみ"

        'Opt_gm0835
        Me.Opt_gm0835.AutoSize = True
        Me.Opt_gm0835.Location = New Point(330, 24)
        Me.Opt_gm0835.Name = "Opt_gm0835"
        Me.Opt_gm0835.Text = "②のみ"

        'Panel46
        Me.Panel46.Controls.Add(Me.Pnl_gm0860)
        Me.Panel46.Controls.Add(Me.Pnl_gm0862)
        Me.Panel46.Controls.Add(Me.Pnl_gm0861)
        Me.Panel46.Location = New Point(8, 52)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New Size(424, 192)

        'Pnl_gm0860
        Me.Pnl_gm0860.Controls.Add(Me.Label846)
        Me.Pnl_gm0860.Controls.Add(Me.Label847)
        Me.Pnl_gm0860.Controls.Add(Me.Label848)
        Me.Pnl_gm0860.Controls.Add(Me.Label849)
        Me.Pnl_gm0860.Controls.Add(Me.Label850)
        Me.Pnl_gm0860.Controls.Add(Me.Label851)
        Me.Pnl_gm0860.Controls.Add(Me.Label852)
        Me.Pnl_gm0860.Controls.Add(Me.Panel190)
        Me.Pnl_gm0860.Location = New Point(0, 0)
        Me.Pnl_gm0860.Name = "Pnl_gm0860"
        Me.Pnl_gm0860.Size = New Size(424, 42)

        'Label846
        Me.Label846.AutoSize = True
        Me.Label846.Location = New Point(4, 4)
        Me.Label846.Name = "Label846"
        Me.Label846.Text = "①"

        'Label847
        Me.Label847.AutoSize = True
        Me.Label847.Location = New Point(30, 4)
        Me.Label847.Name = "Label847"
        Me.Label847.Text = "土圧強度式①"

        'Label848
        Me.Label848.AutoSize = True
        Me.Label848.Name = "Label848"

        'Label849
        Me.Label849.AutoSize = True
        Me.Label849.Name = "Label849"

        'Label850
        Me.Label850.AutoSize = True
        Me.Label850.Name = "Label850"

        'Label851
        Me.Label851.AutoSize = True
        Me.Label851.Name = "Label851"

        'Label852
        Me.Label852.AutoSize = True
        Me.Label852.Name = "Label852"

        'Panel190　中身の手がかりがない枠（表示しない）
        Me.Panel190.Controls.Add(Me.Panel9)
        Me.Panel190.Name = "Panel190"
        Me.Panel190.Visible = False

        'Panel9
        Me.Panel9.Name = "Panel9"

        'Pnl_gm0862
        Me.Pnl_gm0862.Controls.Add(Me.Label833)
        Me.Pnl_gm0862.Controls.Add(Me.GroupBox17)
        Me.Pnl_gm0862.Controls.Add(Me.Panel7)
        Me.Pnl_gm0862.Location = New Point(0, 46)
        Me.Pnl_gm0862.Name = "Pnl_gm0862"
        Me.Pnl_gm0862.Size = New Size(424, 96)

        'Label833
        Me.Label833.AutoSize = True
        Me.Label833.Location = New Point(4, 4)
        Me.Label833.Name = "Label833"
        Me.Label833.Text = "式①の√内が負になった場合の処理"

        'GroupBox17
        Me.GroupBox17.Controls.Add(Me.Cmb_gm0800)
        Me.GroupBox17.Location = New Point(4, 26)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New Size(300, 60)

        'Cmb_gm0800
        Me.Cmb_gm0800.Location = New Point(10, 24)
        Me.Cmb_gm0800.Name = "Cmb_gm0800"
        Me.Cmb_gm0800.Size = New Size(200, 23)
        Me.Cmb_gm0800.DropDownStyle = ComboBoxStyle.DropDownList

        'Panel7　中身の手がかりがない枠（表示しない）
        Me.Panel7.Controls.Add(Me.Label834)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Visible = False

        'Label834
        Me.Label834.Name = "Label834"

        'Pnl_gm0861
        Me.Pnl_gm0861.Controls.Add(Me.Label853)
        Me.Pnl_gm0861.Controls.Add(Me.Label843)
        Me.Pnl_gm0861.Controls.Add(Me.Label844)
        Me.Pnl_gm0861.Controls.Add(Me.Label845)
        Me.Pnl_gm0861.Controls.Add(Me.Panel8)
        Me.Pnl_gm0861.Location = New Point(0, 146)
        Me.Pnl_gm0861.Name = "Pnl_gm0861"
        Me.Pnl_gm0861.Size = New Size(424, 42)

        'Label853
        Me.Label853.AutoSize = True
        Me.Label853.Location = New Point(4, 4)
        Me.Label853.Name = "Label853"
        Me.Label853.Text = "②"

        'Label843
        Me.Label843.AutoSize = True
        Me.Label843.Location = New Point(30, 4)
        Me.Label843.Name = "Label843"
        Me.Label843.Text = "土圧強度式②"

        'Label844
        Me.Label844.AutoSize = True
        Me.Label844.Name = "Label844"

        'Label845
        Me.Label845.AutoSize = True
        Me.Label845.Name = "Label845"

        'Panel8　中身の手がかりがない枠（表示しない）
        Me.Panel8.Controls.Add(Me.Label835)
        Me.Panel8.Controls.Add(Me.Label836)
        Me.Panel8.Controls.Add(Me.Label838)
        Me.Panel8.Controls.Add(Me.Label839)
        Me.Panel8.Controls.Add(Me.Label840)
        Me.Panel8.Controls.Add(Me.Label841)
        Me.Panel8.Controls.Add(Me.Label842)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Visible = False

        'Label835
        Me.Label835.Name = "Label835"

        'Label836
        Me.Label836.Name = "Label836"

        'Label838
        Me.Label838.Name = "Label838"

        'Label839
        Me.Label839.Name = "Label839"

        'Label840
        Me.Label840.Name = "Label840"

        'Label841
        Me.Label841.Name = "Label841"

        'Label842
        Me.Label842.Name = "Label842"

        'GroupBox26
        Me.GroupBox26.Controls.Add(Me.GroupBox31)
        Me.GroupBox26.Controls.Add(Me.GroupBox20)
        Me.GroupBox26.Location = New Point(468, 30)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New Size(462, 124)
        Me.GroupBox26.Text = "粘性土－主働側崩壊角 (°)"

        'GroupBox31
        Me.GroupBox31.Controls.Add(Me.Label61)
        Me.GroupBox31.Controls.Add(Me.Label62)
        Me.GroupBox31.Controls.Add(Me.Txt_gm0823)
        Me.GroupBox31.Controls.Add(Me.Txt_gm0824)
        Me.GroupBox31.Location = New Point(8, 22)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New Size(220, 94)
        Me.GroupBox31.Text = "崩壊角規定値"

        'Label61
        Me.Label61.AutoSize = True
        Me.Label61.Location = New Point(12, 24)
        Me.Label61.Name = "Label61"
        Me.Label61.Text = "常時"

        'Label62
        Me.Label62.AutoSize = True
        Me.Label62.Location = New Point(112, 24)
        Me.Label62.Name = "Label62"
        Me.Label62.Text = "地震時"

        'Txt_gm0823
        Me.Txt_gm0823.Location = New Point(12, 48)
        Me.Txt_gm0823.Name = "Txt_gm0823"
        Me.Txt_gm0823.Size = New Size(80, 22)
        Me.Txt_gm0823.TextAlign = HorizontalAlignment.Right

        'Txt_gm0824
        Me.Txt_gm0824.Location = New Point(112, 48)
        Me.Txt_gm0824.Name = "Txt_gm0824"
        Me.Txt_gm0824.Size = New Size(80, 22)
        Me.Txt_gm0824.TextAlign = HorizontalAlignment.Right

        'GroupBox20
        Me.GroupBox20.Controls.Add(Me.Label623)
        Me.GroupBox20.Controls.Add(Me.Label622)
        Me.GroupBox20.Controls.Add(Me.Txt_gm0825)
        Me.GroupBox20.Controls.Add(Me.Txt_gm0826)
        Me.GroupBox20.Location = New Point(234, 22)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New Size(220, 94)
        Me.GroupBox20.Text = "自然崩壊角規定値"

        'Label623
        Me.Label623.AutoSize = True
        Me.Label623.Location = New Point(12, 24)
        Me.Label623.Name = "Label623"
        Me.Label623.Text = "常時"

        'Label622
        Me.Label622.AutoSize = True
        Me.Label622.Location = New Point(112, 24)
        Me.Label622.Name = "Label622"
        Me.Label622.Text = "地震時"

        'Txt_gm0825
        Me.Txt_gm0825.Location = New Point(12, 48)
        Me.Txt_gm0825.Name = "Txt_gm0825"
        Me.Txt_gm0825.Size = New Size(80, 22)
        Me.Txt_gm0825.TextAlign = HorizontalAlignment.Right

        'Txt_gm0826
        Me.Txt_gm0826.Location = New Point(112, 48)
        Me.Txt_gm0826.Name = "Txt_gm0826"
        Me.Txt_gm0826.Size = New Size(80, 22)
        Me.Txt_gm0826.TextAlign = HorizontalAlignment.Right

        'GroupBox68
        Me.GroupBox68.Controls.Add(Me.Label167)
        Me.GroupBox68.Controls.Add(Me.Label168)
        Me.GroupBox68.Controls.Add(Me.Label746)
        Me.GroupBox68.Controls.Add(Me.Txt_gm0821)
        Me.GroupBox68.Controls.Add(Me.Txt_gm0822)
        Me.GroupBox68.Location = New Point(468, 160)
        Me.GroupBox68.Name = "GroupBox68"
        Me.GroupBox68.Size = New Size(462, 76)
        Me.GroupBox68.Text = "地盤反力係数の推定に用いる係数α"

        'Label167
        Me.Label167.AutoSize = True
        Me.Label167.Location = New Point(130, 20)
        Me.Label167.Name = "Label167"
        Me.Label167.Text = "常時"

        'Label168
        Me.Label168.AutoSize = True
        Me.Label168.Location = New Point(200, 20)
        Me.Label168.Name = "Label168"
        Me.Label168.Text = "地震時"

        'Label746
        Me.Label746.AutoSize = True
        Me.Label746.Location = New Point(8, 44)
        Me.Label746.Name = "Label746"
        Me.Label746.Text = "係数α"

        'Txt_gm0821
        Me.Txt_gm0821.Location = New Point(130, 40)
        Me.Txt_gm0821.Name = "Txt_gm0821"
        Me.Txt_gm0821.Size = New Size(66, 22)
        Me.Txt_gm0821.TextAlign = HorizontalAlignment.Right

        'Txt_gm0822
        Me.Txt_gm0822.Location = New Point(200, 40)
        Me.Txt_gm0822.Name = "Txt_gm0822"
        Me.Txt_gm0822.Size = New Size(66, 22)
        Me.Txt_gm0822.TextAlign = HorizontalAlignment.Right

        'GroupBox76
        Me.GroupBox76.Controls.Add(Me.Label778)
        Me.GroupBox76.Controls.Add(Me.Label779)
        Me.GroupBox76.Controls.Add(Me.Label780)
        Me.GroupBox76.Controls.Add(Me.Label85)
        Me.GroupBox76.Controls.Add(Me.Txt_gm0828)
        Me.GroupBox76.Controls.Add(Me.Txt_gm0829)
        Me.GroupBox76.Controls.Add(Me.Txt_gm0830)
        Me.GroupBox76.Controls.Add(Me.Label256)
        Me.GroupBox76.Controls.Add(Me.Label271)
        Me.GroupBox76.Location = New Point(468, 242)
        Me.GroupBox76.Name = "GroupBox76"
        Me.GroupBox76.Size = New Size(462, 76)
        Me.GroupBox76.Text = "粘着力基準高"

        'Label778
        Me.Label778.AutoSize = True
        Me.Label778.Location = New Point(130, 20)
        Me.Label778.Name = "Label778"
        Me.Label778.Text = "海側"

        'Label779
        Me.Label779.AutoSize = True
        Me.Label779.Location = New Point(200, 20)
        Me.Label779.Name = "Label779"
        Me.Label779.Text = "中詰"

        'Label780
        Me.Label780.AutoSize = True
        Me.Label780.Location = New Point(270, 20)
        Me.Label780.Name = "Label780"
        Me.Label780.Text = "陸側"

        'Label85
        Me.Label85.AutoSize = True
        Me.Label85.Location = New Point(8, 44)
        Me.Label85.Name = "Label85"
        Me.Label85.Text = "粘着力基準高"

        'Txt_gm0828
        Me.Txt_gm0828.Location = New Point(130, 40)
        Me.Txt_gm0828.Name = "Txt_gm0828"
        Me.Txt_gm0828.Size = New Size(66, 22)
        Me.Txt_gm0828.TextAlign = HorizontalAlignment.Right

        'Txt_gm0829
        Me.Txt_gm0829.Location = New Point(200, 40)
        Me.Txt_gm0829.Name = "Txt_gm0829"
        Me.Txt_gm0829.Size = New Size(66, 22)
        Me.Txt_gm0829.TextAlign = HorizontalAlignment.Right

        'Txt_gm0830
        Me.Txt_gm0830.Location = New Point(270, 40)
        Me.Txt_gm0830.Name = "Txt_gm0830"
        Me.Txt_gm0830.Size = New Size(66, 22)
        Me.Txt_gm0830.TextAlign = HorizontalAlignment.Right

        'Label256
        Me.Label256.AutoSize = True
        Me.Label256.Location = New Point(340, 44)
        Me.Label256.Name = "Label256"
        Me.Label256.Text = "(m)"

        'Label271
        Me.Label271.AutoSize = True
        Me.Label271.Name = "Label271"

        'GroupBox69
        Me.GroupBox69.Controls.Add(Me.Label811)
        Me.GroupBox69.Controls.Add(Me.Txt_gm0827)
        Me.GroupBox69.Controls.Add(Me.Label812)
        Me.GroupBox69.Controls.Add(Me.Label813)
        Me.GroupBox69.Controls.Add(Me.Label814)
        Me.GroupBox69.Location = New Point(468, 324)
        Me.GroupBox69.Name = "GroupBox69"
        Me.GroupBox69.Size = New Size(462, 54)
        Me.GroupBox69.Text = "腹起し"

        'Label811
        Me.Label811.AutoSize = True
        Me.Label811.Location = New Point(8, 24)
        Me.Label811.Name = "Label811"
        Me.Label811.Text = "腹起し間等分布"

        'Txt_gm0827
        Me.Txt_gm0827.Location = New Point(200, 20)
        Me.Txt_gm0827.Name = "Txt_gm0827"
        Me.Txt_gm0827.Size = New Size(80, 22)
        Me.Txt_gm0827.TextAlign = HorizontalAlignment.Right

        'Label812
        Me.Label812.AutoSize = True
        Me.Label812.Name = "Label812"

        'Label813
        Me.Label813.AutoSize = True
        Me.Label813.Name = "Label813"

        'Label814
        Me.Label814.AutoSize = True
        Me.Label814.Name = "Label814"

        'Panel49
        Me.Panel49.Controls.Add(Me.Label735)
        Me.Panel49.Controls.Add(Me.Txt_gm0820)
        Me.Panel49.Controls.Add(Me.Label170)
        Me.Panel49.Location = New Point(468, 384)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New Size(462, 30)

        'Label735
        Me.Label735.AutoSize = True
        Me.Label735.Location = New Point(8, 6)
        Me.Label735.Name = "Label735"
        Me.Label735.Text = "係数（分母）"

        'Txt_gm0820
        Me.Txt_gm0820.Location = New Point(200, 2)
        Me.Txt_gm0820.Name = "Txt_gm0820"
        Me.Txt_gm0820.Size = New Size(80, 22)
        Me.Txt_gm0820.TextAlign = HorizontalAlignment.Right

        'Label170
        Me.Label170.AutoSize = True
        Me.Label170.Name = "Label170"

        'Tab_P081
        Me.Tab_P081.Controls.Add(Me.Bt_Help0802)
        Me.Tab_P081.Controls.Add(Me.GroupBox8)
        Me.Tab_P081.Controls.Add(Me.GroupBox9)
        Me.Tab_P081.Controls.Add(Me.GroupBox10)
        Me.Tab_P081.Controls.Add(Me.Gpb_gm0853)
        Me.Tab_P081.Controls.Add(Me.Pic_gm0800)
        Me.Tab_P081.Controls.Add(Me.Gpb_gm0850)
        Me.Tab_P081.Name = "Tab_P081"
        Me.Tab_P081.Text = "地震時"

        'Bt_Help0802
        Me.Bt_Help0802.Location = New Point(863, 4)
        Me.Bt_Help0802.Name = "Bt_Help0802"
        Me.Bt_Help0802.Size = New Size(60, 22)
        Me.Bt_Help0802.Text = "ヘルプ"
        Me.Bt_Help0802.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))

        'GroupBox8
        Me.GroupBox8.Controls.Add(Me.Txt_gm0840)
        Me.GroupBox8.Location = New Point(6, 6)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New Size(180, 60)
        Me.GroupBox8.Text = "設計震度"

        'Txt_gm0840
        Me.Txt_gm0840.Location = New Point(12, 26)
        Me.Txt_gm0840.Name = "Txt_gm0840"
        Me.Txt_gm0840.Size = New Size(80, 22)
        Me.Txt_gm0840.TextAlign = HorizontalAlignment.Right

        'GroupBox9
        Me.GroupBox9.Controls.Add(Me.Pnl_gm0004)
        Me.GroupBox9.Controls.Add(Me.Lbl_gm0001)
        Me.GroupBox9.Location = New Point(192, 6)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New Size(430, 112)
        Me.GroupBox9.Text = "見かけの震度"

        'Pnl_gm0004
        Me.Pnl_gm0004.Controls.Add(Me.Opt_gm0866)
        Me.Pnl_gm0004.Controls.Add(Me.Txt_gm0841)
        Me.Pnl_gm0004.Controls.Add(Me.Opt_gm0867)
        Me.Pnl_gm0004.Controls.Add(Me.Opt_gm0868)
        Me.Pnl_gm0004.Controls.Add(Me.Opt_gm0869)
        Me.Pnl_gm0004.Location = New Point(6, 20)
        Me.Pnl_gm0004.Name = "Pnl_gm0004"
        Me.Pnl_gm0004.Size = New Size(418, 60)

        'Opt_gm0866
        Me.Opt_gm0866.AutoSize = True
        Me.Opt_gm0866.Location = New Point(4, 4)
        Me.Opt_gm0866.Name = "Opt_gm0866"
        Me.Opt_gm0866.Text = "直接入力"

        'Txt_gm0841
        Me.Txt_gm0841.Location = New Point(120, 2)
        Me.Txt_gm0841.Name = "Txt_gm0841"
        Me.Txt_gm0841.Size = New Size(70, 22)
        Me.Txt_gm0841.TextAlign = HorizontalAlignment.Right

        'Opt_gm0867
        Me.Opt_gm0867.AutoSize = True
        Me.Opt_gm0867.Location = New Point(220, 4)
        Me.Opt_gm0867.Name = "Opt_gm0867"
        Me.Opt_gm0867.Text = "計算方法１"

        'Opt_gm0868
        Me.Opt_gm0868.AutoSize = True
        Me.Opt_gm0868.Location = New Point(4, 32)
        Me.Opt_gm0868.Name = "Opt_gm0868"
        Me.Opt_gm0868.Text = "計算方法２"

        'Opt_gm0869
        Me.Opt_gm0869.AutoSize = True
        Me.Opt_gm0869.Location = New Point(220, 32)
        Me.Opt_gm0869.Name = "Opt_gm0869"
        Me.Opt_gm0869.Text = "計算方法３"

        'Lbl_gm0001
        Me.Lbl_gm0001.AutoSize = True
        Me.Lbl_gm0001.Location = New Point(10, 86)
        Me.Lbl_gm0001.Name = "Lbl_gm0001"

        'GroupBox10
        Me.GroupBox10.Controls.Add(Me.Opt_gm0864)
        Me.GroupBox10.Controls.Add(Me.Opt_gm0865)
        Me.GroupBox10.Location = New Point(628, 6)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New Size(226, 84)
        Me.GroupBox10.Text = "動水圧"

        'Opt_gm0864
        Me.Opt_gm0864.AutoSize = True
        Me.Opt_gm0864.Location = New Point(12, 24)
        Me.Opt_gm0864.Name = "Opt_gm0864"
        Me.Opt_gm0864.Text = "方法１"

        'Opt_gm0865
        Me.Opt_gm0865.AutoSize = True
        Me.Opt_gm0865.Location = New Point(12, 52)
        Me.Opt_gm0865.Name = "Opt_gm0865"
        Me.Opt_gm0865.Text = "方法２"

        'Gpb_gm0853
        Me.Gpb_gm0853.Controls.Add(Me.Gpb_gm0855)
        Me.Gpb_gm0853.Controls.Add(Me.Gpb_gm0856)
        Me.Gpb_gm0853.Location = New Point(6, 122)
        Me.Gpb_gm0853.Name = "Gpb_gm0853"
        Me.Gpb_gm0853.Size = New Size(924, 168)
        Me.Gpb_gm0853.Text = "粘性土層の地震時土圧"

        'Gpb_gm0855
        Me.Gpb_gm0855.Controls.Add(Me.Opt_gm0860)
        Me.Gpb_gm0855.Controls.Add(Me.Opt_gm0861)
        Me.Gpb_gm0855.Controls.Add(Me.Opt_gm0862)
        Me.Gpb_gm0855.Controls.Add(Me.Opt_gm0863)
        Me.Gpb_gm0855.Location = New Point(8, 22)
        Me.Gpb_gm0855.Name = "Gpb_gm0855"
        Me.Gpb_gm0855.Size = New Size(450, 138)
        Me.Gpb_gm0855.Text = "海底面～海底面-10mにある粘性土層の土圧計算方法"

        'Opt_gm0860
        Me.Opt_gm0860.AutoSize = True
        Me.Opt_gm0860.Location = New Point(12, 24)
        Me.Opt_gm0860.Name = "Opt_gm0860"
        Me.Opt_gm0860.Text = "粘性土層の上限・下限でみかけの震度を算出"

        'Opt_gm0861
        Me.Opt_gm0861.AutoSize = True
        Me.Opt_gm0861.Location = New Point(12, 52)
        Me.Opt_gm0861.Name = "Opt_gm0861"
        Me.Opt_gm0861.Text = "下限位置のみDL-10.0mとして計算"

        'Opt_gm0862
        Me.Opt_gm0862.AutoSize = True
        Me.Opt_gm0862.Location = New Point(12, 80)
        Me.Opt_gm0862.Name = "Opt_gm0862"
        Me.Opt_gm0862.Text = "DL～DL-10.0m間を同一の粘性土層として計算"

        'Opt_gm0863
        Me.Opt_gm0863.AutoSize = True
        Me.Opt_gm0863.Location = New Point(12, 108)
        Me.Opt_gm0863.Name = "Opt_gm0863"
        Me.Opt_gm0863.Text = "DL-10m位置を0.0として直線補間"

        'Gpb_gm0856
        Me.Gpb_gm0856.Controls.Add(Me.Chk_gm0860)
        Me.Gpb_gm0856.Controls.Add(Me.Chk_gm0861)
        Me.Gpb_gm0856.Location = New Point(466, 22)
        Me.Gpb_gm0856.Name = "Gpb_gm0856"
        Me.Gpb_gm0856.Size = New Size(450, 138)
        Me.Gpb_gm0856.Text = "土圧強度の比較"

        'Chk_gm0860
        Me.Chk_gm0860.AutoSize = True
        Me.Chk_gm0860.Location = New Point(12, 24)
        Me.Chk_gm0860.Name = "Chk_gm0860"
        Me.Chk_gm0860.Text = "海底面～海底面-10mにある粘性土層の土圧強度と比較"

        'Chk_gm0861
        Me.Chk_gm0861.AutoSize = True
        Me.Chk_gm0861.Location = New Point(12, 52)
        Me.Chk_gm0861.Name = "Chk_gm0861"
        Me.Chk_gm0861.Text = "(海底面-10m以深)土層上限の土圧強度と比較"

        'Pic_gm0800
        Me.Pic_gm0800.Location = New Point(6, 296)
        Me.Pic_gm0800.Name = "Pic_gm0800"
        Me.Pic_gm0800.Size = New Size(924, 232)
        Me.Pic_gm0800.BackColor = Color.Black

        'Gpb_gm0850　Set_TabData_Cal で非表示
        Me.Gpb_gm0850.Controls.Add(Me.Gpb_gm0851)
        Me.Gpb_gm0850.Controls.Add(Me.Gpb_gm0852)
        Me.Gpb_gm0850.Location = New Point(6, 296)
        Me.Gpb_gm0850.Name = "Gpb_gm0850"
        Me.Gpb_gm0850.Size = New Size(440, 80)
        Me.Gpb_gm0850.Text = "震度の取り扱い"

        'Gpb_gm0851
        Me.Gpb_gm0851.Controls.Add(Me.Opt_gm0850)
        Me.Gpb_gm0851.Controls.Add(Me.Opt_gm0851)
        Me.Gpb_gm0851.Location = New Point(8, 20)
        Me.Gpb_gm0851.Name = "Gpb_gm0851"
        Me.Gpb_gm0851.Size = New Size(210, 52)
        Me.Gpb_gm0851.Text = "R.W.L."

        'Opt_gm0850
        Me.Opt_gm0850.AutoSize = True
        Me.Opt_gm0850.Location = New Point(8, 22)
        Me.Opt_gm0850.Name = "Opt_gm0850"
        Me.Opt_gm0850.Text = "方法１"

        'Opt_gm0851
        Me.Opt_gm0851.AutoSize = True
        Me.Opt_gm0851.Location = New Point(110, 22)
        Me.Opt_gm0851.Name = "Opt_gm0851"
        Me.Opt_gm0851.Text = "方法２"

        'Gpb_gm0852
        Me.Gpb_gm0852.Controls.Add(Me.Opt_gm0852)
        Me.Gpb_gm0852.Controls.Add(Me.Opt_gm0853)
        Me.Gpb_gm0852.Location = New Point(224, 20)
        Me.Gpb_gm0852.Name = "Gpb_gm0852"
        Me.Gpb_gm0852.Size = New Size(210, 52)
        Me.Gpb_gm0852.Text = "L.W.L."

        'Opt_gm0852
        Me.Opt_gm0852.AutoSize = True
        Me.Opt_gm0852.Location = New Point(8, 22)
        Me.Opt_gm0852.Name = "Opt_gm0852"
        Me.Opt_gm0852.Text = "方法１"

        'Opt_gm0853
        Me.Opt_gm0853.AutoSize = True
        Me.Opt_gm0853.Location = New Point(110, 22)
        Me.Opt_gm0853.Name = "Opt_gm0853"
        Me.Opt_gm0853.Text = "方法２"

        'Tab_P082　Set_Control_Cal でタブから外される
        Me.Tab_P082.Controls.Add(Me.GroupBox83)
        Me.Tab_P082.Controls.Add(Me.Pic_gm0801)
        Me.Tab_P082.Name = "Tab_P082"
        Me.Tab_P082.Text = "支持力"

        'GroupBox83
        Me.GroupBox83.Controls.Add(Me.GroupBox37)
        Me.GroupBox83.Controls.Add(Me.GroupBox98)
        Me.GroupBox83.Controls.Add(Me.Pnl_gm0880)
        Me.GroupBox83.Controls.Add(Me.Gpb_gm0880)
        Me.GroupBox83.Controls.Add(Me.Gpb_gm0881)
        Me.GroupBox83.Location = New Point(6, 6)
        Me.GroupBox83.Name = "GroupBox83"
        Me.GroupBox83.Size = New Size(430, 520)
        Me.GroupBox83.Text = "支持力"

        'GroupBox37
        Me.GroupBox37.Controls.Add(Me.Opt_gm0880)
        Me.GroupBox37.Controls.Add(Me.Opt_gm0881)
        Me.GroupBox37.Location = New Point(8, 22)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New Size(414, 50)
        Me.GroupBox37.Text = "支持層"

        'Opt_gm0880
        Me.Opt_gm0880.AutoSize = True
        Me.Opt_gm0880.Location = New Point(12, 20)
        Me.Opt_gm0880.Name = "Opt_gm0880"
        Me.Opt_gm0880.Text = "砂質土"

        'Opt_gm0881
        Me.Opt_gm0881.AutoSize = True
        Me.Opt_gm0881.Location = New Point(160, 20)
        Me.Opt_gm0881.Name = "Opt_gm0881"
        Me.Opt_gm0881.Text = "粘性土"

        'GroupBox98
        Me.GroupBox98.Controls.Add(Me.Label577)
        Me.GroupBox98.Controls.Add(Me.Label579)
        Me.GroupBox98.Controls.Add(Me.Label580)
        Me.GroupBox98.Controls.Add(Me.Pnl_gm0800)
        Me.GroupBox98.Controls.Add(Me.Pnl_gm0801)
        Me.GroupBox98.Location = New Point(8, 76)
        Me.GroupBox98.Name = "GroupBox98"
        Me.GroupBox98.Size = New Size(414, 104)
        Me.GroupBox98.Text = "安全率"

        'Label577
        Me.Label577.AutoSize = True
        Me.Label577.Location = New Point(106, 20)
        Me.Label577.Name = "Label577"
        Me.Label577.Text = "常時"

        'Label579
        Me.Label579.AutoSize = True
        Me.Label579.Location = New Point(176, 20)
        Me.Label579.Name = "Label579"
        Me.Label579.Text = "地震時"

        'Label580
        Me.Label580.AutoSize = True
        Me.Label580.Location = New Point(246, 20)
        Me.Label580.Name = "Label580"
        Me.Label580.Text = "津波時"

        'Pnl_gm0800
        Me.Pnl_gm0800.Controls.Add(Me.Label582)
        Me.Pnl_gm0800.Controls.Add(Me.Txt_gm0850)
        Me.Pnl_gm0800.Controls.Add(Me.Txt_gm0851)
        Me.Pnl_gm0800.Controls.Add(Me.Txt_gm0852)
        Me.Pnl_gm0800.Location = New Point(4, 38)
        Me.Pnl_gm0800.Name = "Pnl_gm0800"
        Me.Pnl_gm0800.Size = New Size(406, 28)

        'Label582
        Me.Label582.AutoSize = True
        Me.Label582.Location = New Point(4, 6)
        Me.Label582.Name = "Label582"
        Me.Label582.Text = "砂質土"

        'Txt_gm0850
        Me.Txt_gm0850.Location = New Point(102, 2)
        Me.Txt_gm0850.Name = "Txt_gm0850"
        Me.Txt_gm0850.Size = New Size(66, 22)
        Me.Txt_gm0850.TextAlign = HorizontalAlignment.Right

        'Txt_gm0851
        Me.Txt_gm0851.Location = New Point(172, 2)
        Me.Txt_gm0851.Name = "Txt_gm0851"
        Me.Txt_gm0851.Size = New Size(66, 22)
        Me.Txt_gm0851.TextAlign = HorizontalAlignment.Right

        'Txt_gm0852
        Me.Txt_gm0852.Location = New Point(242, 2)
        Me.Txt_gm0852.Name = "Txt_gm0852"
        Me.Txt_gm0852.Size = New Size(66, 22)
        Me.Txt_gm0852.TextAlign = HorizontalAlignment.Right

        'Pnl_gm0801
        Me.Pnl_gm0801.Controls.Add(Me.Label586)
        Me.Pnl_gm0801.Controls.Add(Me.Txt_gm0853)
        Me.Pnl_gm0801.Controls.Add(Me.Txt_gm0854)
        Me.Pnl_gm0801.Controls.Add(Me.Txt_gm0855)
        Me.Pnl_gm0801.Location = New Point(4, 68)
        Me.Pnl_gm0801.Name = "Pnl_gm0801"
        Me.Pnl_gm0801.Size = New Size(406, 28)

        'Label586
        Me.Label586.AutoSize = True
        Me.Label586.Location = New Point(4, 6)
        Me.Label586.Name = "Label586"
        Me.Label586.Text = "粘性土"

        'Txt_gm0853
        Me.Txt_gm0853.Location = New Point(102, 2)
        Me.Txt_gm0853.Name = "Txt_gm0853"
        Me.Txt_gm0853.Size = New Size(66, 22)
        Me.Txt_gm0853.TextAlign = HorizontalAlignment.Right

        'Txt_gm0854
        Me.Txt_gm0854.Location = New Point(172, 2)
        Me.Txt_gm0854.Name = "Txt_gm0854"
        Me.Txt_gm0854.Size = New Size(66, 22)
        Me.Txt_gm0854.TextAlign = HorizontalAlignment.Right

        'Txt_gm0855
        Me.Txt_gm0855.Location = New Point(242, 2)
        Me.Txt_gm0855.Name = "Txt_gm0855"
        Me.Txt_gm0855.Size = New Size(66, 22)
        Me.Txt_gm0855.TextAlign = HorizontalAlignment.Right

        'Pnl_gm0880
        Me.Pnl_gm0880.Controls.Add(Me.Label576)
        Me.Pnl_gm0880.Controls.Add(Me.Txt_gm0856)
        Me.Pnl_gm0880.Controls.Add(Me.Label285)
        Me.Pnl_gm0880.Controls.Add(Me.Label282)
        Me.Pnl_gm0880.Controls.Add(Me.Label283)
        Me.Pnl_gm0880.Controls.Add(Me.Panel50)
        Me.Pnl_gm0880.Location = New Point(8, 184)
        Me.Pnl_gm0880.Name = "Pnl_gm0880"
        Me.Pnl_gm0880.Size = New Size(414, 60)

        'Label576
        Me.Label576.AutoSize = True
        Me.Label576.Location = New Point(4, 6)
        Me.Label576.Name = "Label576"
        Me.Label576.Text = "基礎底面下の単位体積重量 γ1"

        'Txt_gm0856
        Me.Txt_gm0856.Location = New Point(250, 2)
        Me.Txt_gm0856.Name = "Txt_gm0856"
        Me.Txt_gm0856.Size = New Size(70, 22)
        Me.Txt_gm0856.TextAlign = HorizontalAlignment.Right

        'Label285
        Me.Label285.AutoSize = True
        Me.Label285.Location = New Point(324, 6)
        Me.Label285.Name = "Label285"
        Me.Label285.Text = "(kN/m³)"

        'Label282
        Me.Label282.AutoSize = True
        Me.Label282.Name = "Label282"

        'Label283
        Me.Label283.AutoSize = True
        Me.Label283.Name = "Label283"

        'Panel50
        Me.Panel50.Controls.Add(Me.Label287)
        Me.Panel50.Controls.Add(Me.Txt_gm0857)
        Me.Panel50.Controls.Add(Me.Label289)
        Me.Panel50.Location = New Point(0, 30)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New Size(414, 28)

        'Label287
        Me.Label287.AutoSize = True
        Me.Label287.Location = New Point(4, 6)
        Me.Label287.Name = "Label287"
        Me.Label287.Text = "基礎底面上の単位体積重量 γ2"

        'Txt_gm0857
        Me.Txt_gm0857.Location = New Point(250, 2)
        Me.Txt_gm0857.Name = "Txt_gm0857"
        Me.Txt_gm0857.Size = New Size(70, 22)
        Me.Txt_gm0857.TextAlign = HorizontalAlignment.Right

        'Label289
        Me.Label289.AutoSize = True
        Me.Label289.Location = New Point(324, 6)
        Me.Label289.Name = "Label289"
        Me.Label289.Text = "(kN/m³)"

        'Gpb_gm0880
        Me.Gpb_gm0880.Controls.Add(Me.Label578)
        Me.Gpb_gm0880.Controls.Add(Me.Txt_gm0858)
        Me.Gpb_gm0880.Controls.Add(Me.Label585)
        Me.Gpb_gm0880.Controls.Add(Me.Txt_gm0859)
        Me.Gpb_gm0880.Controls.Add(Me.Label587)
        Me.Gpb_gm0880.Controls.Add(Me.Label588)
        Me.Gpb_gm0880.Controls.Add(Me.Txt_gm0860)
        Me.Gpb_gm0880.Controls.Add(Me.Btn_gm0800)
        Me.Gpb_gm0880.Controls.Add(Me.Label583)
        Me.Gpb_gm0880.Controls.Add(Me.Lbl_gm0800)
        Me.Gpb_gm0880.Controls.Add(Me.Label581)
        Me.Gpb_gm0880.Controls.Add(Me.Txt_gm0861)
        Me.Gpb_gm0880.Controls.Add(Me.Btn_gm0801)
        Me.Gpb_gm0880.Controls.Add(Me.Label584)
        Me.Gpb_gm0880.Controls.Add(Me.Lbl_gm0801)
        Me.Gpb_gm0880.Location = New Point(8, 248)
        Me.Gpb_gm0880.Name = "Gpb_gm0880"
        Me.Gpb_gm0880.Size = New Size(414, 142)
        Me.Gpb_gm0880.Text = "砂質土"

        'Label578
        Me.Label578.AutoSize = True
        Me.Label578.Location = New Point(10, 26)
        Me.Label578.Name = "Label578"
        Me.Label578.Text = "形状係数 β"

        'Txt_gm0858
        Me.Txt_gm0858.Location = New Point(150, 22)
        Me.Txt_gm0858.Name = "Txt_gm0858"
        Me.Txt_gm0858.Size = New Size(70, 22)
        Me.Txt_gm0858.TextAlign = HorizontalAlignment.Right

        'Label585
        Me.Label585.AutoSize = True
        Me.Label585.Location = New Point(10, 54)
        Me.Label585.Name = "Label585"
        Me.Label585.Text = "内部摩擦角 φ"

        'Txt_gm0859
        Me.Txt_gm0859.Location = New Point(150, 50)
        Me.Txt_gm0859.Name = "Txt_gm0859"
        Me.Txt_gm0859.Size = New Size(70, 22)
        Me.Txt_gm0859.TextAlign = HorizontalAlignment.Right

        'Label587
        Me.Label587.AutoSize = True
        Me.Label587.Location = New Point(224, 54)
        Me.Label587.Name = "Label587"
        Me.Label587.Text = "(°)"

        'Label588
        Me.Label588.AutoSize = True
        Me.Label588.Location = New Point(10, 82)
        Me.Label588.Name = "Label588"
        Me.Label588.Text = "支持力係数 Nγ"

        'Txt_gm0860
        Me.Txt_gm0860.Location = New Point(150, 78)
        Me.Txt_gm0860.Name = "Txt_gm0860"
        Me.Txt_gm0860.Size = New Size(70, 22)
        Me.Txt_gm0860.TextAlign = HorizontalAlignment.Right

        'Btn_gm0800
        Me.Btn_gm0800.Location = New Point(226, 77)
        Me.Btn_gm0800.Name = "Btn_gm0800"
        Me.Btn_gm0800.Size = New Size(50, 24)
        Me.Btn_gm0800.Text = "設定"

        'Label583
        Me.Label583.AutoSize = True
        Me.Label583.Location = New Point(282, 82)
        Me.Label583.Name = "Label583"
        Me.Label583.Text = "グラフ値"

        'Lbl_gm0800
        Me.Lbl_gm0800.AutoSize = True
        Me.Lbl_gm0800.Location = New Point(346, 82)
        Me.Lbl_gm0800.Name = "Lbl_gm0800"

        'Label581
        Me.Label581.AutoSize = True
        Me.Label581.Location = New Point(10, 110)
        Me.Label581.Name = "Label581"
        Me.Label581.Text = "支持力係数 Nq"

        'Txt_gm0861
        Me.Txt_gm0861.Location = New Point(150, 106)
        Me.Txt_gm0861.Name = "Txt_gm0861"
        Me.Txt_gm0861.Size = New Size(70, 22)
        Me.Txt_gm0861.TextAlign = HorizontalAlignment.Right

        'Btn_gm0801
        Me.Btn_gm0801.Location = New Point(226, 105)
        Me.Btn_gm0801.Name = "Btn_gm0801"
        Me.Btn_gm0801.Size = New Size(50, 24)
        Me.Btn_gm0801.Text = "設定"

        'Label584
        Me.Label584.AutoSize = True
        Me.Label584.Location = New Point(282, 110)
        Me.Label584.Name = "Label584"
        Me.Label584.Text = "グラフ値"

        'Lbl_gm0801
        Me.Lbl_gm0801.AutoSize = True
        Me.Lbl_gm0801.Location = New Point(346, 110)
        Me.Lbl_gm0801.Name = "Lbl_gm0801"

        'Gpb_gm0881
        Me.Gpb_gm0881.Controls.Add(Me.Label273)
        Me.Gpb_gm0881.Controls.Add(Me.Txt_gm0862)
        Me.Gpb_gm0881.Controls.Add(Me.Label274)
        Me.Gpb_gm0881.Controls.Add(Me.Label275)
        Me.Gpb_gm0881.Controls.Add(Me.Txt_gm0863)
        Me.Gpb_gm0881.Controls.Add(Me.Label277)
        Me.Gpb_gm0881.Controls.Add(Me.Label279)
        Me.Gpb_gm0881.Controls.Add(Me.Txt_gm0864)
        Me.Gpb_gm0881.Controls.Add(Me.Label280)
        Me.Gpb_gm0881.Location = New Point(8, 394)
        Me.Gpb_gm0881.Name = "Gpb_gm0881"
        Me.Gpb_gm0881.Size = New Size(414, 112)
        Me.Gpb_gm0881.Text = "粘性土"

        'Label273
        Me.Label273.AutoSize = True
        Me.Label273.Location = New Point(10, 26)
        Me.Label273.Name = "Label273"
        Me.Label273.Text = "粘着力 c0"

        'Txt_gm0862
        Me.Txt_gm0862.Location = New Point(150, 22)
        Me.Txt_gm0862.Name = "Txt_gm0862"
        Me.Txt_gm0862.Size = New Size(70, 22)
        Me.Txt_gm0862.TextAlign = HorizontalAlignment.Right

        'Label274
        Me.Label274.AutoSize = True
        Me.Label274.Location = New Point(224, 26)
        Me.Label274.Name = "Label274"
        Me.Label274.Text = "(kN/m²)"

        'Label275
        Me.Label275.AutoSize = True
        Me.Label275.Location = New Point(10, 54)
        Me.Label275.Name = "Label275"
        Me.Label275.Text = "粘着勾配"

        'Txt_gm0863
        Me.Txt_gm0863.Location = New Point(150, 50)
        Me.Txt_gm0863.Name = "Txt_gm0863"
        Me.Txt_gm0863.Size = New Size(70, 22)
        Me.Txt_gm0863.TextAlign = HorizontalAlignment.Right

        'Label277
        Me.Label277.AutoSize = True
        Me.Label277.Location = New Point(224, 54)
        Me.Label277.Name = "Label277"
        Me.Label277.Text = "(kN/m³)"

        'Label279
        Me.Label279.AutoSize = True
        Me.Label279.Location = New Point(10, 82)
        Me.Label279.Name = "Label279"
        Me.Label279.Text = "粘着力基準高"

        'Txt_gm0864
        Me.Txt_gm0864.Location = New Point(150, 78)
        Me.Txt_gm0864.Name = "Txt_gm0864"
        Me.Txt_gm0864.Size = New Size(70, 22)
        Me.Txt_gm0864.TextAlign = HorizontalAlignment.Right

        'Label280
        Me.Label280.AutoSize = True
        Me.Label280.Location = New Point(224, 82)
        Me.Label280.Name = "Label280"
        Me.Label280.Text = "(m)"

        'Pic_gm0801
        Me.Pic_gm0801.Location = New Point(442, 30)
        Me.Pic_gm0801.Name = "Pic_gm0801"
        Me.Pic_gm0801.Size = New Size(488, 400)
        Me.Pic_gm0801.BackColor = Color.Black

        'Tab_P083
        Me.Tab_P083.Controls.Add(Me.Bt_Help0803)
        Me.Tab_P083.Controls.Add(Me.Gpb_gm0718)
        Me.Tab_P083.Controls.Add(Me.GroupBox1)
        Me.Tab_P083.Controls.Add(Me.GroupBox3)
        Me.Tab_P083.Controls.Add(Me.GroupBox4)
        Me.Tab_P083.Controls.Add(Me.Panel1)
        Me.Tab_P083.Controls.Add(Me.GroupBox11)
        Me.Tab_P083.Controls.Add(Me.GroupBox15)
        Me.Tab_P083.Name = "Tab_P083"
        Me.Tab_P083.Text = "その他"

        'Bt_Help0803
        Me.Bt_Help0803.Location = New Point(863, 4)
        Me.Bt_Help0803.Name = "Bt_Help0803"
        Me.Bt_Help0803.Size = New Size(60, 22)
        Me.Bt_Help0803.Text = "ヘルプ"
        Me.Bt_Help0803.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))

        'Gpb_gm0718
        Me.Gpb_gm0718.Controls.Add(Me.Opt_gm0816)
        Me.Gpb_gm0718.Controls.Add(Me.Opt_gm0817)
        Me.Gpb_gm0718.Controls.Add(Me.Gpb_gm0816)
        Me.Gpb_gm0718.Controls.Add(Me.Gpb_gm0817)
        Me.Gpb_gm0718.Location = New Point(6, 6)
        Me.Gpb_gm0718.Name = "Gpb_gm0718"
        Me.Gpb_gm0718.Size = New Size(456, 342)
        Me.Gpb_gm0718.Text = "タイ材・腹起こしの検討　モーメントの計算範囲"

        'Opt_gm0816
        Me.Opt_gm0816.AutoSize = True
        Me.Opt_gm0816.Location = New Point(12, 24)
        Me.Opt_gm0816.Name = "Opt_gm0816"
        Me.Opt_gm0816.Text = "仮想海底面まで"

        'Opt_gm0817
        Me.Opt_gm0817.AutoSize = True
        Me.Opt_gm0817.Location = New Point(220, 24)
        Me.Opt_gm0817.Name = "Opt_gm0817"
        Me.Opt_gm0817.Text = "海底面まで"

        'Gpb_gm0816
        Me.Gpb_gm0816.Controls.Add(Me.GroupBox46)
        Me.Gpb_gm0816.Controls.Add(Me.Gpb_gm0818)
        Me.Gpb_gm0816.Location = New Point(8, 52)
        Me.Gpb_gm0816.Name = "Gpb_gm0816"
        Me.Gpb_gm0816.Size = New Size(440, 150)
        Me.Gpb_gm0816.Text = "仮想海底面の設定"

        'GroupBox46
        Me.GroupBox46.Controls.Add(Me.Opt_gm0810)
        Me.GroupBox46.Controls.Add(Me.Opt_gm0811)
        Me.GroupBox46.Controls.Add(Me.Opt_gm0812)
        Me.GroupBox46.Location = New Point(8, 20)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Size = New Size(424, 46)

        'Opt_gm0810　Set_Control_Cal で非表示
        Me.Opt_gm0810.AutoSize = True
        Me.Opt_gm0810.Location = New Point(270, 16)
        Me.Opt_gm0810.Name = "Opt_gm0810"
        Me.Opt_gm0810.Text = "自動設定"

        'Opt_gm0811
        Me.Opt_gm0811.AutoSize = True
        Me.Opt_gm0811.Location = New Point(12, 16)
        Me.Opt_gm0811.Name = "Opt_gm0811"
        Me.Opt_gm0811.Text = "任意指定"

        'Opt_gm0812
        Me.Opt_gm0812.AutoSize = True
        Me.Opt_gm0812.Location = New Point(140, 16)
        Me.Opt_gm0812.Name = "Opt_gm0812"
        Me.Opt_gm0812.Text = "その他"

        'Gpb_gm0818
        Me.Gpb_gm0818.Controls.Add(Me.Label687)
        Me.Gpb_gm0818.Controls.Add(Me.Label688)
        Me.Gpb_gm0818.Controls.Add(Me.Label689)
        Me.Gpb_gm0818.Controls.Add(Me.Label690)
        Me.Gpb_gm0818.Controls.Add(Me.Txt_gm0813)
        Me.Gpb_gm0818.Controls.Add(Me.Txt_gm0814)
        Me.Gpb_gm0818.Controls.Add(Me.Txt_gm0815)
        Me.Gpb_gm0818.Controls.Add(Me.Label691)
        Me.Gpb_gm0818.Controls.Add(Me.Label678)
        Me.Gpb_gm0818.Location = New Point(8, 70)
        Me.Gpb_gm0818.Name = "Gpb_gm0818"
        Me.Gpb_gm0818.Size = New Size(424, 72)
        Me.Gpb_gm0818.Text = "仮想海底面（任意指定）"

        'Label687
        Me.Label687.AutoSize = True
        Me.Label687.Location = New Point(130, 20)
        Me.Label687.Name = "Label687"
        Me.Label687.Text = "常時"

        'Label688
        Me.Label688.AutoSize = True
        Me.Label688.Location = New Point(200, 20)
        Me.Label688.Name = "Label688"
        Me.Label688.Text = "地震時"

        'Label689
        Me.Label689.AutoSize = True
        Me.Label689.Location = New Point(270, 20)
        Me.Label689.Name = "Label689"
        Me.Label689.Text = "津波時"

        'Label690
        Me.Label690.AutoSize = True
        Me.Label690.Location = New Point(8, 44)
        Me.Label690.Name = "Label690"
        Me.Label690.Text = "仮想海底面"

        'Txt_gm0813
        Me.Txt_gm0813.Location = New Point(130, 40)
        Me.Txt_gm0813.Name = "Txt_gm0813"
        Me.Txt_gm0813.Size = New Size(66, 22)
        Me.Txt_gm0813.TextAlign = HorizontalAlignment.Right

        'Txt_gm0814
        Me.Txt_gm0814.Location = New Point(200, 40)
        Me.Txt_gm0814.Name = "Txt_gm0814"
        Me.Txt_gm0814.Size = New Size(66, 22)
        Me.Txt_gm0814.TextAlign = HorizontalAlignment.Right

        'Txt_gm0815
        Me.Txt_gm0815.Location = New Point(270, 40)
        Me.Txt_gm0815.Name = "Txt_gm0815"
        Me.Txt_gm0815.Size = New Size(66, 22)
        Me.Txt_gm0815.TextAlign = HorizontalAlignment.Right

        'Label691
        Me.Label691.AutoSize = True
        Me.Label691.Location = New Point(340, 44)
        Me.Label691.Name = "Label691"
        Me.Label691.Text = "(m)"

        'Label678
        Me.Label678.AutoSize = True
        Me.Label678.Name = "Label678"

        'Gpb_gm0817
        Me.Gpb_gm0817.Controls.Add(Me.Opt_gm0813)
        Me.Gpb_gm0817.Controls.Add(Me.Opt_gm0814)
        Me.Gpb_gm0817.Controls.Add(Me.Opt_gm0815)
        Me.Gpb_gm0817.Controls.Add(Me.Gpb_gm0819)
        Me.Gpb_gm0817.Location = New Point(8, 208)
        Me.Gpb_gm0817.Name = "Gpb_gm0817"
        Me.Gpb_gm0817.Size = New Size(440, 126)
        Me.Gpb_gm0817.Text = "海底面の設定"

        'Opt_gm0813
        Me.Opt_gm0813.AutoSize = True
        Me.Opt_gm0813.Location = New Point(12, 24)
        Me.Opt_gm0813.Name = "Opt_gm0813"
        Me.Opt_gm0813.Text = "自動設定"

        'Opt_gm0814
        Me.Opt_gm0814.AutoSize = True
        Me.Opt_gm0814.Location = New Point(140, 24)
        Me.Opt_gm0814.Name = "Opt_gm0814"
        Me.Opt_gm0814.Text = "任意指定"

        'Opt_gm0815
        Me.Opt_gm0815.AutoSize = True
        Me.Opt_gm0815.Location = New Point(270, 24)
        Me.Opt_gm0815.Name = "Opt_gm0815"
        Me.Opt_gm0815.Text = "その他"

        'Gpb_gm0819
        Me.Gpb_gm0819.Controls.Add(Me.Label636)
        Me.Gpb_gm0819.Controls.Add(Me.Label637)
        Me.Gpb_gm0819.Controls.Add(Me.Label638)
        Me.Gpb_gm0819.Controls.Add(Me.Label639)
        Me.Gpb_gm0819.Controls.Add(Me.Txt_gm0810)
        Me.Gpb_gm0819.Controls.Add(Me.Txt_gm0811)
        Me.Gpb_gm0819.Controls.Add(Me.Txt_gm0812)
        Me.Gpb_gm0819.Controls.Add(Me.Label640)
        Me.Gpb_gm0819.Controls.Add(Me.Label641)
        Me.Gpb_gm0819.Location = New Point(8, 50)
        Me.Gpb_gm0819.Name = "Gpb_gm0819"
        Me.Gpb_gm0819.Size = New Size(424, 70)
        Me.Gpb_gm0819.Text = "海底面（任意指定）"

        'Label636
        Me.Label636.AutoSize = True
        Me.Label636.Location = New Point(130, 20)
        Me.Label636.Name = "Label636"
        Me.Label636.Text = "常時"

        'Label637
        Me.Label637.AutoSize = True
        Me.Label637.Location = New Point(200, 20)
        Me.Label637.Name = "Label637"
        Me.Label637.Text = "地震時"

        'Label638
        Me.Label638.AutoSize = True
        Me.Label638.Location = New Point(270, 20)
        Me.Label638.Name = "Label638"
        Me.Label638.Text = "津波時"

        'Label639
        Me.Label639.AutoSize = True
        Me.Label639.Location = New Point(8, 44)
        Me.Label639.Name = "Label639"
        Me.Label639.Text = "海底面"

        'Txt_gm0810
        Me.Txt_gm0810.Location = New Point(130, 40)
        Me.Txt_gm0810.Name = "Txt_gm0810"
        Me.Txt_gm0810.Size = New Size(66, 22)
        Me.Txt_gm0810.TextAlign = HorizontalAlignment.Right

        'Txt_gm0811
        Me.Txt_gm0811.Location = New Point(200, 40)
        Me.Txt_gm0811.Name = "Txt_gm0811"
        Me.Txt_gm0811.Size = New Size(66, 22)
        Me.Txt_gm0811.TextAlign = HorizontalAlignment.Right

        'Txt_gm0812
        Me.Txt_gm0812.Location = New Point(270, 40)
        Me.Txt_gm0812.Name = "Txt_gm0812"
        Me.Txt_gm0812.Size = New Size(66, 22)
        Me.Txt_gm0812.TextAlign = HorizontalAlignment.Right

        'Label640
        Me.Label640.AutoSize = True
        Me.Label640.Location = New Point(340, 44)
        Me.Label640.Name = "Label640"
        Me.Label640.Text = "(m)"

        'Label641
        Me.Label641.AutoSize = True
        Me.Label641.Name = "Label641"

        'GroupBox1
        Me.GroupBox1.Controls.Add(Me.Opt_gm0818)
        Me.GroupBox1.Controls.Add(Me.Opt_gm0819)
        Me.GroupBox1.Location = New Point(468, 30)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New Size(462, 80)
        Me.GroupBox1.Text = "土圧モーメントの計算位置"

        'Opt_gm0818
        Me.Opt_gm0818.AutoSize = True
        Me.Opt_gm0818.Location = New Point(12, 24)
        Me.Opt_gm0818.Name = "Opt_gm0818"
        Me.Opt_gm0818.Text = "セル位置からの深さ"

        'Opt_gm0819
        Me.Opt_gm0819.AutoSize = True
        Me.Opt_gm0819.Location = New Point(12, 50)
        Me.Opt_gm0819.Name = "Opt_gm0819"
        Me.Opt_gm0819.Text = "掘削面からの深さ"

        'GroupBox3
        Me.GroupBox3.Controls.Add(Me.Opt_gm0820)
        Me.GroupBox3.Controls.Add(Me.Opt_gm0821)
        Me.GroupBox3.Location = New Point(468, 116)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New Size(462, 52)
        Me.GroupBox3.Text = "丸める処理"

        'Opt_gm0820
        Me.Opt_gm0820.AutoSize = True
        Me.Opt_gm0820.Location = New Point(12, 22)
        Me.Opt_gm0820.Name = "Opt_gm0820"
        Me.Opt_gm0820.Text = "丸めない"

        'Opt_gm0821
        Me.Opt_gm0821.AutoSize = True
        Me.Opt_gm0821.Location = New Point(220, 22)
        Me.Opt_gm0821.Name = "Opt_gm0821"
        Me.Opt_gm0821.Text = "丸める"

        'GroupBox4
        Me.GroupBox4.Controls.Add(Me.GroupBox5)
        Me.GroupBox4.Controls.Add(Me.Panel2)
        Me.GroupBox4.Location = New Point(468, 174)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New Size(462, 132)
        Me.GroupBox4.Text = "その他の係数"

        'GroupBox5
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Controls.Add(Me.Label12)
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.Txt_gm0831)
        Me.GroupBox5.Controls.Add(Me.Txt_gm0832)
        Me.GroupBox5.Controls.Add(Me.Txt_gm0833)
        Me.GroupBox5.Location = New Point(8, 20)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New Size(446, 70)

        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Location = New Point(130, 18)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "(1)"

        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Location = New Point(200, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "(2)"

        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.Location = New Point(270, 18)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "(3)"

        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Location = New Point(8, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "係数"

        'Txt_gm0831
        Me.Txt_gm0831.Location = New Point(130, 38)
        Me.Txt_gm0831.Name = "Txt_gm0831"
        Me.Txt_gm0831.Size = New Size(66, 22)
        Me.Txt_gm0831.TextAlign = HorizontalAlignment.Right

        'Txt_gm0832
        Me.Txt_gm0832.Location = New Point(200, 38)
        Me.Txt_gm0832.Name = "Txt_gm0832"
        Me.Txt_gm0832.Size = New Size(66, 22)
        Me.Txt_gm0832.TextAlign = HorizontalAlignment.Right

        'Txt_gm0833
        Me.Txt_gm0833.Location = New Point(270, 38)
        Me.Txt_gm0833.Name = "Txt_gm0833"
        Me.Txt_gm0833.Size = New Size(66, 22)
        Me.Txt_gm0833.TextAlign = HorizontalAlignment.Right

        'Panel2
        Me.Panel2.Controls.Add(Me.Opt_gm0836)
        Me.Panel2.Controls.Add(Me.Opt_gm0837)
        Me.Panel2.Location = New Point(8, 94)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Size(446, 30)

        'Opt_gm0836
        Me.Opt_gm0836.AutoSize = True
        Me.Opt_gm0836.Location = New Point(4, 4)
        Me.Opt_gm0836.Name = "Opt_gm0836"
        Me.Opt_gm0836.Text = "方法１"

        'Opt_gm0837
        Me.Opt_gm0837.AutoSize = True
        Me.Opt_gm0837.Location = New Point(220, 4)
        Me.Opt_gm0837.Name = "Opt_gm0837"
        Me.Opt_gm0837.Text = "方法２"

        'Panel1　コードから使われない（表示しない）
        Me.Panel1.Controls.Add(Me.GroupBox6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Visible = False

        'GroupBox6
        Me.GroupBox6.Controls.Add(Me.RadioButton1)
        Me.GroupBox6.Controls.Add(Me.RadioButton2)
        Me.GroupBox6.Name = "GroupBox6"

        'RadioButton1
        Me.RadioButton1.Name = "RadioButton1"

        'RadioButton2
        Me.RadioButton2.Name = "RadioButton2"

        'GroupBox11　コードから使われない（表示しない）
        Me.GroupBox11.Controls.Add(Me.GroupBox12)
        Me.GroupBox11.Controls.Add(Me.Panel3)
        Me.GroupBox11.Controls.Add(Me.Panel4)
        Me.GroupBox11.Controls.Add(Me.GroupBox13)
        Me.GroupBox11.Controls.Add(Me.GroupBox14)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Visible = False

        'GroupBox12
        Me.GroupBox12.Controls.Add(Me.Label2)
        Me.GroupBox12.Name = "GroupBox12"

        'Label2
        Me.Label2.Name = "Label2"

        'Panel3
        Me.Panel3.Controls.Add(Me.RadioButton3)
        Me.Panel3.Controls.Add(Me.RadioButton4)
        Me.Panel3.Name = "Panel3"

        'RadioButton3
        Me.RadioButton3.Name = "RadioButton3"

        'RadioButton4
        Me.RadioButton4.Name = "RadioButton4"

        'Panel4
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.TextBox1)
        Me.Panel4.Controls.Add(Me.TextBox2)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.TextBox3)
        Me.Panel4.Name = "Panel4"

        'Label3
        Me.Label3.Name = "Label3"

        'TextBox1
        Me.TextBox1.Name = "TextBox1"

        'TextBox2
        Me.TextBox2.Name = "TextBox2"

        'Label4
        Me.Label4.Name = "Label4"

        'Label5
        Me.Label5.Name = "Label5"

        'TextBox3
        Me.TextBox3.Name = "TextBox3"

        'GroupBox13
        Me.GroupBox13.Controls.Add(Me.Label6)
        Me.GroupBox13.Controls.Add(Me.Label7)
        Me.GroupBox13.Controls.Add(Me.Label8)
        Me.GroupBox13.Controls.Add(Me.TextBox4)
        Me.GroupBox13.Controls.Add(Me.Label13)
        Me.GroupBox13.Name = "GroupBox13"

        'Label6
        Me.Label6.Name = "Label6"

        'Label7
        Me.Label7.Name = "Label7"

        'Label8
        Me.Label8.Name = "Label8"

        'TextBox4
        Me.TextBox4.Name = "TextBox4"

        'Label13
        Me.Label13.Name = "Label13"

        'GroupBox14
        Me.GroupBox14.Controls.Add(Me.Label14)
        Me.GroupBox14.Controls.Add(Me.TextBox5)
        Me.GroupBox14.Controls.Add(Me.TextBox6)
        Me.GroupBox14.Controls.Add(Me.Label15)
        Me.GroupBox14.Controls.Add(Me.Label16)
        Me.GroupBox14.Name = "GroupBox14"

        'Label14
        Me.Label14.Name = "Label14"

        'TextBox5
        Me.TextBox5.Name = "TextBox5"

        'TextBox6
        Me.TextBox6.Name = "TextBox6"

        'Label15
        Me.Label15.Name = "Label15"

        'Label16
        Me.Label16.Name = "Label16"

        'GroupBox15　コードから使われない（表示しない）
        Me.GroupBox15.Controls.Add(Me.GroupBox16)
        Me.GroupBox15.Controls.Add(Me.Panel5)
        Me.GroupBox15.Controls.Add(Me.Panel6)
        Me.GroupBox15.Controls.Add(Me.GroupBox18)
        Me.GroupBox15.Controls.Add(Me.GroupBox19)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Visible = False

        'GroupBox16
        Me.GroupBox16.Controls.Add(Me.Label17)
        Me.GroupBox16.Name = "GroupBox16"

        'Label17
        Me.Label17.Name = "Label17"

        'Panel5
        Me.Panel5.Controls.Add(Me.RadioButton5)
        Me.Panel5.Controls.Add(Me.RadioButton6)
        Me.Panel5.Name = "Panel5"

        'RadioButton5
        Me.RadioButton5.Name = "RadioButton5"

        'RadioButton6
        Me.RadioButton6.Name = "RadioButton6"

        'Panel6
        Me.Panel6.Controls.Add(Me.Label18)
        Me.Panel6.Controls.Add(Me.TextBox7)
        Me.Panel6.Controls.Add(Me.TextBox8)
        Me.Panel6.Controls.Add(Me.Label19)
        Me.Panel6.Controls.Add(Me.Label20)
        Me.Panel6.Controls.Add(Me.TextBox9)
        Me.Panel6.Name = "Panel6"

        'Label18
        Me.Label18.Name = "Label18"

        'TextBox7
        Me.TextBox7.Name = "TextBox7"

        'TextBox8
        Me.TextBox8.Name = "TextBox8"

        'Label19
        Me.Label19.Name = "Label19"

        'Label20
        Me.Label20.Name = "Label20"

        'TextBox9
        Me.TextBox9.Name = "TextBox9"

        'GroupBox18
        Me.GroupBox18.Controls.Add(Me.Label21)
        Me.GroupBox18.Controls.Add(Me.Label22)
        Me.GroupBox18.Controls.Add(Me.Label23)
        Me.GroupBox18.Controls.Add(Me.TextBox10)
        Me.GroupBox18.Controls.Add(Me.Label24)
        Me.GroupBox18.Name = "GroupBox18"

        'Label21
        Me.Label21.Name = "Label21"

        'Label22
        Me.Label22.Name = "Label22"

        'Label23
        Me.Label23.Name = "Label23"

        'TextBox10
        Me.TextBox10.Name = "TextBox10"

        'Label24
        Me.Label24.Name = "Label24"

        'GroupBox19
        Me.GroupBox19.Controls.Add(Me.Label25)
        Me.GroupBox19.Controls.Add(Me.TextBox11)
        Me.GroupBox19.Controls.Add(Me.TextBox12)
        Me.GroupBox19.Controls.Add(Me.Label26)
        Me.GroupBox19.Controls.Add(Me.Label27)
        Me.GroupBox19.Name = "GroupBox19"

        'Label25
        Me.Label25.Name = "Label25"

        'TextBox11
        Me.TextBox11.Name = "TextBox11"

        'TextBox12
        Me.TextBox12.Name = "TextBox12"

        'Label26
        Me.Label26.Name = "Label26"

        'Label27
        Me.Label27.Name = "Label27"

        'FrmM_CalJkn
        Me.AutoScaleDimensions = New SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New Size(960, 600)
        Me.Controls.Add(Me.Tab_C008)
        Me.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "FrmM_CalJkn"
        Me.Text = "FrmM_CalJkn"
        Me.ResumeLayout(False)

    End Sub
End Class
