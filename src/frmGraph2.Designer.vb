Partial Class frmGraph2
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tbcGraph2 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.sc10 = New System.Windows.Forms.TextBox
        Me.sc9 = New System.Windows.Forms.TextBox
        Me.sc8 = New System.Windows.Forms.TextBox
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.hs10 = New System.Windows.Forms.TextBox
        Me.hs9 = New System.Windows.Forms.TextBox
        Me.hs8 = New System.Windows.Forms.TextBox
        Me.hs7 = New System.Windows.Forms.TextBox
        Me.hs6 = New System.Windows.Forms.TextBox
        Me.hs5 = New System.Windows.Forms.TextBox
        Me.hs4 = New System.Windows.Forms.TextBox
        Me.hs3 = New System.Windows.Forms.TextBox
        Me.hs1 = New System.Windows.Forms.TextBox
        Me.hs2 = New System.Windows.Forms.TextBox
        Me.sc7 = New System.Windows.Forms.TextBox
        Me.sc6 = New System.Windows.Forms.TextBox
        Me.sc5 = New System.Windows.Forms.TextBox
        Me.sc4 = New System.Windows.Forms.TextBox
        Me.sc3 = New System.Windows.Forms.TextBox
        Me.sc1 = New System.Windows.Forms.TextBox
        Me.sc2 = New System.Windows.Forms.TextBox
        Me.btnRight1 = New System.Windows.Forms.Button
        Me.btnLeft1 = New System.Windows.Forms.Button
        Me.pbCsScore = New System.Windows.Forms.PictureBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.pls5 = New System.Windows.Forms.TextBox
        Me.pls4 = New System.Windows.Forms.TextBox
        Me.pls3 = New System.Windows.Forms.TextBox
        Me.hkp = New System.Windows.Forms.TextBox
        Me.sh5 = New System.Windows.Forms.TextBox
        Me.sh4 = New System.Windows.Forms.TextBox
        Me.sh3 = New System.Windows.Forms.TextBox
        Me.pbCsScosho3 = New System.Windows.Forms.PictureBox
        Me.pbCsScosho2 = New System.Windows.Forms.PictureBox
        Me.txtH17 = New System.Windows.Forms.TextBox
        Me.txtH16 = New System.Windows.Forms.TextBox
        Me.txtH15 = New System.Windows.Forms.TextBox
        Me.txtH14 = New System.Windows.Forms.TextBox
        Me.txtH13 = New System.Windows.Forms.TextBox
        Me.txtH12 = New System.Windows.Forms.TextBox
        Me.txtH11 = New System.Windows.Forms.TextBox
        Me.txtSs17 = New System.Windows.Forms.TextBox
        Me.txtSs16 = New System.Windows.Forms.TextBox
        Me.txtSs15 = New System.Windows.Forms.TextBox
        Me.txtSs14 = New System.Windows.Forms.TextBox
        Me.txtSs13 = New System.Windows.Forms.TextBox
        Me.txtSs12 = New System.Windows.Forms.TextBox
        Me.txtSs11 = New System.Windows.Forms.TextBox
        Me.TextBox50 = New System.Windows.Forms.TextBox
        Me.TextBox51 = New System.Windows.Forms.TextBox
        Me.TextBox52 = New System.Windows.Forms.TextBox
        Me.TextBox53 = New System.Windows.Forms.TextBox
        Me.TextBox54 = New System.Windows.Forms.TextBox
        Me.TextBox55 = New System.Windows.Forms.TextBox
        Me.TextBox56 = New System.Windows.Forms.TextBox
        Me.txtH7 = New System.Windows.Forms.TextBox
        Me.txtH6 = New System.Windows.Forms.TextBox
        Me.txtH5 = New System.Windows.Forms.TextBox
        Me.txtH4 = New System.Windows.Forms.TextBox
        Me.txtH3 = New System.Windows.Forms.TextBox
        Me.txtH2 = New System.Windows.Forms.TextBox
        Me.txtH1 = New System.Windows.Forms.TextBox
        Me.txtSs7 = New System.Windows.Forms.TextBox
        Me.txtSs6 = New System.Windows.Forms.TextBox
        Me.txtSs5 = New System.Windows.Forms.TextBox
        Me.txtSs4 = New System.Windows.Forms.TextBox
        Me.txtSs3 = New System.Windows.Forms.TextBox
        Me.txtSs2 = New System.Windows.Forms.TextBox
        Me.txtSs1 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.pbCsScosho1 = New System.Windows.Forms.PictureBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.pbCsSave2 = New System.Windows.Forms.PictureBox
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.TextBox46 = New System.Windows.Forms.TextBox
        Me.txtHole4_1 = New System.Windows.Forms.TextBox
        Me.txtHole3_1 = New System.Windows.Forms.TextBox
        Me.txtHole2_1 = New System.Windows.Forms.TextBox
        Me.txtHole1_1 = New System.Windows.Forms.TextBox
        Me.txtBs13 = New System.Windows.Forms.TextBox
        Me.txtPs13 = New System.Windows.Forms.TextBox
        Me.txtHole13 = New System.Windows.Forms.TextBox
        Me.TextBox72 = New System.Windows.Forms.TextBox
        Me.txtBs12 = New System.Windows.Forms.TextBox
        Me.txtPs12 = New System.Windows.Forms.TextBox
        Me.txtHole12 = New System.Windows.Forms.TextBox
        Me.TextBox76 = New System.Windows.Forms.TextBox
        Me.txtBs11 = New System.Windows.Forms.TextBox
        Me.txtPs11 = New System.Windows.Forms.TextBox
        Me.txtHole11 = New System.Windows.Forms.TextBox
        Me.TextBox80 = New System.Windows.Forms.TextBox
        Me.txtBs10 = New System.Windows.Forms.TextBox
        Me.txtPs10 = New System.Windows.Forms.TextBox
        Me.txtHole10 = New System.Windows.Forms.TextBox
        Me.TextBox84 = New System.Windows.Forms.TextBox
        Me.txtBs9 = New System.Windows.Forms.TextBox
        Me.txtPs9 = New System.Windows.Forms.TextBox
        Me.txtHole9 = New System.Windows.Forms.TextBox
        Me.TextBox88 = New System.Windows.Forms.TextBox
        Me.txtBs8 = New System.Windows.Forms.TextBox
        Me.txtPs8 = New System.Windows.Forms.TextBox
        Me.txtHole8 = New System.Windows.Forms.TextBox
        Me.TextBox92 = New System.Windows.Forms.TextBox
        Me.txtBs7 = New System.Windows.Forms.TextBox
        Me.txtPs7 = New System.Windows.Forms.TextBox
        Me.txtHole7 = New System.Windows.Forms.TextBox
        Me.TextBox96 = New System.Windows.Forms.TextBox
        Me.txtBs6 = New System.Windows.Forms.TextBox
        Me.txtPs6 = New System.Windows.Forms.TextBox
        Me.txtHole6 = New System.Windows.Forms.TextBox
        Me.TextBox100 = New System.Windows.Forms.TextBox
        Me.txtBs5 = New System.Windows.Forms.TextBox
        Me.txtPs5 = New System.Windows.Forms.TextBox
        Me.txtHole5 = New System.Windows.Forms.TextBox
        Me.TextBox104 = New System.Windows.Forms.TextBox
        Me.txtBs4 = New System.Windows.Forms.TextBox
        Me.txtPs4 = New System.Windows.Forms.TextBox
        Me.txtHole4 = New System.Windows.Forms.TextBox
        Me.txtBs3 = New System.Windows.Forms.TextBox
        Me.txtPs3 = New System.Windows.Forms.TextBox
        Me.txtHole3 = New System.Windows.Forms.TextBox
        Me.txtBs2 = New System.Windows.Forms.TextBox
        Me.txtPs2 = New System.Windows.Forms.TextBox
        Me.txtHole2 = New System.Windows.Forms.TextBox
        Me.txtBs1 = New System.Windows.Forms.TextBox
        Me.txtPs1 = New System.Windows.Forms.TextBox
        Me.txtHole1 = New System.Windows.Forms.TextBox
        Me.pbCsSave1 = New System.Windows.Forms.PictureBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.pbCsShut2 = New System.Windows.Forms.PictureBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.txtHole24_1 = New System.Windows.Forms.TextBox
        Me.txtHole23_1 = New System.Windows.Forms.TextBox
        Me.txtHole22_1 = New System.Windows.Forms.TextBox
        Me.txtHole21_1 = New System.Windows.Forms.TextBox
        Me.txtBs33 = New System.Windows.Forms.TextBox
        Me.txtPs33 = New System.Windows.Forms.TextBox
        Me.txtHole33 = New System.Windows.Forms.TextBox
        Me.TextBox68 = New System.Windows.Forms.TextBox
        Me.txtBs32 = New System.Windows.Forms.TextBox
        Me.txtPs32 = New System.Windows.Forms.TextBox
        Me.txtHole32 = New System.Windows.Forms.TextBox
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.txtBs31 = New System.Windows.Forms.TextBox
        Me.txtPs31 = New System.Windows.Forms.TextBox
        Me.txtHole31 = New System.Windows.Forms.TextBox
        Me.TextBox49 = New System.Windows.Forms.TextBox
        Me.txtBs30 = New System.Windows.Forms.TextBox
        Me.txtPs30 = New System.Windows.Forms.TextBox
        Me.txtHole30 = New System.Windows.Forms.TextBox
        Me.TextBox60 = New System.Windows.Forms.TextBox
        Me.txtBs29 = New System.Windows.Forms.TextBox
        Me.txtPs29 = New System.Windows.Forms.TextBox
        Me.txtHole29 = New System.Windows.Forms.TextBox
        Me.TextBox64 = New System.Windows.Forms.TextBox
        Me.txtBs28 = New System.Windows.Forms.TextBox
        Me.txtPs28 = New System.Windows.Forms.TextBox
        Me.txtHole28 = New System.Windows.Forms.TextBox
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.txtBs27 = New System.Windows.Forms.TextBox
        Me.txtPs27 = New System.Windows.Forms.TextBox
        Me.txtHole27 = New System.Windows.Forms.TextBox
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.txtBs26 = New System.Windows.Forms.TextBox
        Me.txtPs26 = New System.Windows.Forms.TextBox
        Me.txtHole26 = New System.Windows.Forms.TextBox
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.txtBs25 = New System.Windows.Forms.TextBox
        Me.txtPs25 = New System.Windows.Forms.TextBox
        Me.txtHole25 = New System.Windows.Forms.TextBox
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.txtBs24 = New System.Windows.Forms.TextBox
        Me.txtPs24 = New System.Windows.Forms.TextBox
        Me.txtHole24 = New System.Windows.Forms.TextBox
        Me.txtBs23 = New System.Windows.Forms.TextBox
        Me.txtPs23 = New System.Windows.Forms.TextBox
        Me.txtHole23 = New System.Windows.Forms.TextBox
        Me.txtBs22 = New System.Windows.Forms.TextBox
        Me.txtPs22 = New System.Windows.Forms.TextBox
        Me.txtHole22 = New System.Windows.Forms.TextBox
        Me.txtBs21 = New System.Windows.Forms.TextBox
        Me.txtPs21 = New System.Windows.Forms.TextBox
        Me.txtHole21 = New System.Windows.Forms.TextBox
        Me.pbCsShut1 = New System.Windows.Forms.PictureBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtHolePut = New System.Windows.Forms.TextBox
        Me.puthi1 = New System.Windows.Forms.TextBox
        Me.shuthi1 = New System.Windows.Forms.TextBox
        Me.pbCsPut3 = New System.Windows.Forms.PictureBox
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.hpp10 = New System.Windows.Forms.TextBox
        Me.hpp9 = New System.Windows.Forms.TextBox
        Me.hpp8 = New System.Windows.Forms.TextBox
        Me.hpp7 = New System.Windows.Forms.TextBox
        Me.hpp6 = New System.Windows.Forms.TextBox
        Me.hpp5 = New System.Windows.Forms.TextBox
        Me.hpp4 = New System.Windows.Forms.TextBox
        Me.hpp3 = New System.Windows.Forms.TextBox
        Me.hpp1 = New System.Windows.Forms.TextBox
        Me.hpp2 = New System.Windows.Forms.TextBox
        Me.pbCsPut2 = New System.Windows.Forms.PictureBox
        Me.btnRight2 = New System.Windows.Forms.Button
        Me.btnLeft2 = New System.Windows.Forms.Button
        Me.ps10 = New System.Windows.Forms.TextBox
        Me.ps9 = New System.Windows.Forms.TextBox
        Me.ps8 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.hp10 = New System.Windows.Forms.TextBox
        Me.hp9 = New System.Windows.Forms.TextBox
        Me.hp8 = New System.Windows.Forms.TextBox
        Me.hp7 = New System.Windows.Forms.TextBox
        Me.hp6 = New System.Windows.Forms.TextBox
        Me.hp5 = New System.Windows.Forms.TextBox
        Me.hp4 = New System.Windows.Forms.TextBox
        Me.hp3 = New System.Windows.Forms.TextBox
        Me.hp1 = New System.Windows.Forms.TextBox
        Me.hp2 = New System.Windows.Forms.TextBox
        Me.ps7 = New System.Windows.Forms.TextBox
        Me.ps6 = New System.Windows.Forms.TextBox
        Me.ps5 = New System.Windows.Forms.TextBox
        Me.ps4 = New System.Windows.Forms.TextBox
        Me.ps3 = New System.Windows.Forms.TextBox
        Me.ps1 = New System.Windows.Forms.TextBox
        Me.ps2 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.txtPpp5 = New System.Windows.Forms.TextBox
        Me.txtPpp4 = New System.Windows.Forms.TextBox
        Me.txtPpp3 = New System.Windows.Forms.TextBox
        Me.txtPpp2 = New System.Windows.Forms.TextBox
        Me.txtPpp1 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.txtPus5 = New System.Windows.Forms.TextBox
        Me.txtPus4 = New System.Windows.Forms.TextBox
        Me.txtPus3 = New System.Windows.Forms.TextBox
        Me.txtPus2 = New System.Windows.Forms.TextBox
        Me.txtPus1 = New System.Windows.Forms.TextBox
        Me.txtPp5 = New System.Windows.Forms.TextBox
        Me.txtPp4 = New System.Windows.Forms.TextBox
        Me.txtPp3 = New System.Windows.Forms.TextBox
        Me.txtPp2 = New System.Windows.Forms.TextBox
        Me.txtPp1 = New System.Windows.Forms.TextBox
        Me.pbCsPut1 = New System.Windows.Forms.PictureBox
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.hepu = New System.Windows.Forms.TextBox
        Me.TextBox57 = New System.Windows.Forms.TextBox
        Me.hesc = New System.Windows.Forms.TextBox
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.poa8 = New System.Windows.Forms.TextBox
        Me.TextBox85 = New System.Windows.Forms.TextBox
        Me.pob6 = New System.Windows.Forms.TextBox
        Me.pob5 = New System.Windows.Forms.TextBox
        Me.pob4 = New System.Windows.Forms.TextBox
        Me.pob3 = New System.Windows.Forms.TextBox
        Me.pob2 = New System.Windows.Forms.TextBox
        Me.pob1 = New System.Windows.Forms.TextBox
        Me.poa6 = New System.Windows.Forms.TextBox
        Me.poa5 = New System.Windows.Forms.TextBox
        Me.poa4 = New System.Windows.Forms.TextBox
        Me.poa3 = New System.Windows.Forms.TextBox
        Me.poa2 = New System.Windows.Forms.TextBox
        Me.poa1 = New System.Windows.Forms.TextBox
        Me.TextBox74 = New System.Windows.Forms.TextBox
        Me.TextBox75 = New System.Windows.Forms.TextBox
        Me.TextBox77 = New System.Windows.Forms.TextBox
        Me.TextBox78 = New System.Windows.Forms.TextBox
        Me.TextBox79 = New System.Windows.Forms.TextBox
        Me.TextBox81 = New System.Windows.Forms.TextBox
        Me.txtPcs10 = New System.Windows.Forms.TextBox
        Me.TextBox47 = New System.Windows.Forms.TextBox
        Me.txtPcs9 = New System.Windows.Forms.TextBox
        Me.txtPcs8 = New System.Windows.Forms.TextBox
        Me.txtPcs7 = New System.Windows.Forms.TextBox
        Me.txtPcs6 = New System.Windows.Forms.TextBox
        Me.txtPcs5 = New System.Windows.Forms.TextBox
        Me.txtPcs4 = New System.Windows.Forms.TextBox
        Me.txtPcs3 = New System.Windows.Forms.TextBox
        Me.txtPcs2 = New System.Windows.Forms.TextBox
        Me.txtPcs1 = New System.Windows.Forms.TextBox
        Me.txtScs10 = New System.Windows.Forms.TextBox
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.txtScs9 = New System.Windows.Forms.TextBox
        Me.txtScs8 = New System.Windows.Forms.TextBox
        Me.txtScs7 = New System.Windows.Forms.TextBox
        Me.txtScs6 = New System.Windows.Forms.TextBox
        Me.txtScs5 = New System.Windows.Forms.TextBox
        Me.txtScs4 = New System.Windows.Forms.TextBox
        Me.txtScs3 = New System.Windows.Forms.TextBox
        Me.txtScs2 = New System.Windows.Forms.TextBox
        Me.txtScs1 = New System.Windows.Forms.TextBox
        Me.btnRight3 = New System.Windows.Forms.Button
        Me.btnLeft3 = New System.Windows.Forms.Button
        Me.pbHoleSuii = New System.Windows.Forms.PictureBox
        Me.parNo = New System.Windows.Forms.TextBox
        Me.hcmei = New System.Windows.Forms.TextBox
        Me.yardmei = New System.Windows.Forms.TextBox
        Me.parmei = New System.Windows.Forms.TextBox
        Me.holemei = New System.Windows.Forms.TextBox
        Me.rbHole9 = New System.Windows.Forms.RadioButton
        Me.rbHole8 = New System.Windows.Forms.RadioButton
        Me.rbHole7 = New System.Windows.Forms.RadioButton
        Me.rbHole6 = New System.Windows.Forms.RadioButton
        Me.rbHole5 = New System.Windows.Forms.RadioButton
        Me.rbHole4 = New System.Windows.Forms.RadioButton
        Me.rbHole3 = New System.Windows.Forms.RadioButton
        Me.rbHole2 = New System.Windows.Forms.RadioButton
        Me.rbHole1 = New System.Windows.Forms.RadioButton
        Me.paa9 = New System.Windows.Forms.TextBox
        Me.paa8 = New System.Windows.Forms.TextBox
        Me.paa7 = New System.Windows.Forms.TextBox
        Me.paa6 = New System.Windows.Forms.TextBox
        Me.paa5 = New System.Windows.Forms.TextBox
        Me.paa4 = New System.Windows.Forms.TextBox
        Me.paa3 = New System.Windows.Forms.TextBox
        Me.paa2 = New System.Windows.Forms.TextBox
        Me.paa1 = New System.Windows.Forms.TextBox
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.pua9 = New System.Windows.Forms.TextBox
        Me.pua8 = New System.Windows.Forms.TextBox
        Me.pua7 = New System.Windows.Forms.TextBox
        Me.pua6 = New System.Windows.Forms.TextBox
        Me.pua5 = New System.Windows.Forms.TextBox
        Me.pua4 = New System.Windows.Forms.TextBox
        Me.pua3 = New System.Windows.Forms.TextBox
        Me.pua2 = New System.Windows.Forms.TextBox
        Me.pua1 = New System.Windows.Forms.TextBox
        Me.TextBox65 = New System.Windows.Forms.TextBox
        Me.sca9 = New System.Windows.Forms.TextBox
        Me.sca8 = New System.Windows.Forms.TextBox
        Me.sca7 = New System.Windows.Forms.TextBox
        Me.sca6 = New System.Windows.Forms.TextBox
        Me.sca5 = New System.Windows.Forms.TextBox
        Me.sca4 = New System.Windows.Forms.TextBox
        Me.sca3 = New System.Windows.Forms.TextBox
        Me.sca2 = New System.Windows.Forms.TextBox
        Me.sca1 = New System.Windows.Forms.TextBox
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.lbHalf = New System.Windows.Forms.ListBox
        Me.pbHalf = New System.Windows.Forms.PictureBox
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.parkijun = New System.Windows.Forms.Button
        Me.btnSaisin = New System.Windows.Forms.Button
        Me.sint2 = New System.Windows.Forms.TextBox
        Me.sint1 = New System.Windows.Forms.TextBox
        Me.ave18 = New System.Windows.Forms.TextBox
        Me.ave17 = New System.Windows.Forms.TextBox
        Me.ave16 = New System.Windows.Forms.TextBox
        Me.ave15 = New System.Windows.Forms.TextBox
        Me.ave14 = New System.Windows.Forms.TextBox
        Me.ave13 = New System.Windows.Forms.TextBox
        Me.ave12 = New System.Windows.Forms.TextBox
        Me.ave11 = New System.Windows.Forms.TextBox
        Me.ave10 = New System.Windows.Forms.TextBox
        Me.sin18 = New System.Windows.Forms.TextBox
        Me.sin17 = New System.Windows.Forms.TextBox
        Me.sin16 = New System.Windows.Forms.TextBox
        Me.sin15 = New System.Windows.Forms.TextBox
        Me.sin14 = New System.Windows.Forms.TextBox
        Me.sin13 = New System.Windows.Forms.TextBox
        Me.sin12 = New System.Windows.Forms.TextBox
        Me.sin11 = New System.Windows.Forms.TextBox
        Me.sin10 = New System.Windows.Forms.TextBox
        Me.TextBox83 = New System.Windows.Forms.TextBox
        Me.par18 = New System.Windows.Forms.TextBox
        Me.par17 = New System.Windows.Forms.TextBox
        Me.par16 = New System.Windows.Forms.TextBox
        Me.par15 = New System.Windows.Forms.TextBox
        Me.par14 = New System.Windows.Forms.TextBox
        Me.par13 = New System.Windows.Forms.TextBox
        Me.par12 = New System.Windows.Forms.TextBox
        Me.par11 = New System.Windows.Forms.TextBox
        Me.par10 = New System.Windows.Forms.TextBox
        Me.TextBox98 = New System.Windows.Forms.TextBox
        Me.hole18 = New System.Windows.Forms.TextBox
        Me.hole17 = New System.Windows.Forms.TextBox
        Me.hole16 = New System.Windows.Forms.TextBox
        Me.hole15 = New System.Windows.Forms.TextBox
        Me.hole14 = New System.Windows.Forms.TextBox
        Me.hole13 = New System.Windows.Forms.TextBox
        Me.hole12 = New System.Windows.Forms.TextBox
        Me.hole11 = New System.Windows.Forms.TextBox
        Me.hole10 = New System.Windows.Forms.TextBox
        Me.ave9 = New System.Windows.Forms.TextBox
        Me.ave8 = New System.Windows.Forms.TextBox
        Me.ave7 = New System.Windows.Forms.TextBox
        Me.ave6 = New System.Windows.Forms.TextBox
        Me.ave5 = New System.Windows.Forms.TextBox
        Me.ave4 = New System.Windows.Forms.TextBox
        Me.ave3 = New System.Windows.Forms.TextBox
        Me.ave2 = New System.Windows.Forms.TextBox
        Me.ave1 = New System.Windows.Forms.TextBox
        Me.sin9 = New System.Windows.Forms.TextBox
        Me.sin8 = New System.Windows.Forms.TextBox
        Me.sin7 = New System.Windows.Forms.TextBox
        Me.sin6 = New System.Windows.Forms.TextBox
        Me.sin5 = New System.Windows.Forms.TextBox
        Me.sin4 = New System.Windows.Forms.TextBox
        Me.sin3 = New System.Windows.Forms.TextBox
        Me.sin2 = New System.Windows.Forms.TextBox
        Me.sin1 = New System.Windows.Forms.TextBox
        Me.par = New System.Windows.Forms.TextBox
        Me.par9 = New System.Windows.Forms.TextBox
        Me.par8 = New System.Windows.Forms.TextBox
        Me.par7 = New System.Windows.Forms.TextBox
        Me.par6 = New System.Windows.Forms.TextBox
        Me.par5 = New System.Windows.Forms.TextBox
        Me.par4 = New System.Windows.Forms.TextBox
        Me.par3 = New System.Windows.Forms.TextBox
        Me.par2 = New System.Windows.Forms.TextBox
        Me.par1 = New System.Windows.Forms.TextBox
        Me.hole = New System.Windows.Forms.TextBox
        Me.hole9 = New System.Windows.Forms.TextBox
        Me.hole8 = New System.Windows.Forms.TextBox
        Me.hole7 = New System.Windows.Forms.TextBox
        Me.hole6 = New System.Windows.Forms.TextBox
        Me.hole5 = New System.Windows.Forms.TextBox
        Me.hole4 = New System.Windows.Forms.TextBox
        Me.hole3 = New System.Windows.Forms.TextBox
        Me.hole2 = New System.Windows.Forms.TextBox
        Me.hole1 = New System.Windows.Forms.TextBox
        Me.lblTeeGreen = New System.Windows.Forms.Label
        Me.lblBack = New System.Windows.Forms.Label
        Me.lblFront = New System.Windows.Forms.Label
        Me.pbBack = New System.Windows.Forms.PictureBox
        Me.pbFront = New System.Windows.Forms.PictureBox
        Me.pbScGeki = New System.Windows.Forms.PictureBox
        Me.lblParSco = New System.Windows.Forms.Label
        Me.tbcGraph2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.pbCsScore, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.pbCsScosho3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbCsScosho2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbCsScosho1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.pbCsSave2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbCsSave1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.pbCsShut2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbCsShut1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.pbCsPut3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbCsPut2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbCsPut1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.pbHoleSuii, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbHalf, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.pbBack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbFront, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbScGeki, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbcGraph2
        '
        Me.tbcGraph2.Controls.Add(Me.TabPage1)
        Me.tbcGraph2.Controls.Add(Me.TabPage2)
        Me.tbcGraph2.Controls.Add(Me.TabPage3)
        Me.tbcGraph2.Controls.Add(Me.TabPage4)
        Me.tbcGraph2.Controls.Add(Me.TabPage5)
        Me.tbcGraph2.Controls.Add(Me.TabPage6)
        Me.tbcGraph2.Controls.Add(Me.TabPage7)
        Me.tbcGraph2.Location = New System.Drawing.Point(10, 25)
        Me.tbcGraph2.Name = "tbcGraph2"
        Me.tbcGraph2.SelectedIndex = 0
        Me.tbcGraph2.Size = New System.Drawing.Size(725, 480)
        Me.tbcGraph2.TabIndex = 0
        Me.tbcGraph2.TabStop = False
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TabPage1.Controls.Add(Me.sc10)
        Me.TabPage1.Controls.Add(Me.sc9)
        Me.TabPage1.Controls.Add(Me.sc8)
        Me.TabPage1.Controls.Add(Me.TextBox35)
        Me.TabPage1.Controls.Add(Me.TextBox36)
        Me.TabPage1.Controls.Add(Me.hs10)
        Me.TabPage1.Controls.Add(Me.hs9)
        Me.TabPage1.Controls.Add(Me.hs8)
        Me.TabPage1.Controls.Add(Me.hs7)
        Me.TabPage1.Controls.Add(Me.hs6)
        Me.TabPage1.Controls.Add(Me.hs5)
        Me.TabPage1.Controls.Add(Me.hs4)
        Me.TabPage1.Controls.Add(Me.hs3)
        Me.TabPage1.Controls.Add(Me.hs1)
        Me.TabPage1.Controls.Add(Me.hs2)
        Me.TabPage1.Controls.Add(Me.sc7)
        Me.TabPage1.Controls.Add(Me.sc6)
        Me.TabPage1.Controls.Add(Me.sc5)
        Me.TabPage1.Controls.Add(Me.sc4)
        Me.TabPage1.Controls.Add(Me.sc3)
        Me.TabPage1.Controls.Add(Me.sc1)
        Me.TabPage1.Controls.Add(Me.sc2)
        Me.TabPage1.Controls.Add(Me.btnRight1)
        Me.TabPage1.Controls.Add(Me.btnLeft1)
        Me.TabPage1.Controls.Add(Me.pbCsScore)
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(717, 455)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "スコア推移"
        '
        'sc10
        '
        Me.sc10.Location = New System.Drawing.Point(605, 395)
        Me.sc10.Name = "sc10"
        Me.sc10.Size = New System.Drawing.Size(55, 19)
        Me.sc10.TabIndex = 88
        Me.sc10.TabStop = False
        Me.sc10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sc9
        '
        Me.sc9.Location = New System.Drawing.Point(551, 395)
        Me.sc9.Name = "sc9"
        Me.sc9.Size = New System.Drawing.Size(55, 19)
        Me.sc9.TabIndex = 87
        Me.sc9.TabStop = False
        Me.sc9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sc8
        '
        Me.sc8.Location = New System.Drawing.Point(497, 395)
        Me.sc8.Name = "sc8"
        Me.sc8.Size = New System.Drawing.Size(55, 19)
        Me.sc8.TabIndex = 86
        Me.sc8.TabStop = False
        Me.sc8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(53, 413)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(67, 19)
        Me.TextBox35.TabIndex = 85
        Me.TextBox35.TabStop = False
        Me.TextBox35.Text = "平均スコア"
        Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(53, 395)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(67, 19)
        Me.TextBox36.TabIndex = 84
        Me.TextBox36.TabStop = False
        Me.TextBox36.Text = "スコア"
        Me.TextBox36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hs10
        '
        Me.hs10.Location = New System.Drawing.Point(605, 413)
        Me.hs10.Name = "hs10"
        Me.hs10.Size = New System.Drawing.Size(55, 19)
        Me.hs10.TabIndex = 83
        Me.hs10.TabStop = False
        Me.hs10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hs9
        '
        Me.hs9.Location = New System.Drawing.Point(551, 413)
        Me.hs9.Name = "hs9"
        Me.hs9.Size = New System.Drawing.Size(55, 19)
        Me.hs9.TabIndex = 82
        Me.hs9.TabStop = False
        Me.hs9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hs8
        '
        Me.hs8.Location = New System.Drawing.Point(497, 413)
        Me.hs8.Name = "hs8"
        Me.hs8.Size = New System.Drawing.Size(55, 19)
        Me.hs8.TabIndex = 81
        Me.hs8.TabStop = False
        Me.hs8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hs7
        '
        Me.hs7.Location = New System.Drawing.Point(443, 413)
        Me.hs7.Name = "hs7"
        Me.hs7.Size = New System.Drawing.Size(55, 19)
        Me.hs7.TabIndex = 80
        Me.hs7.TabStop = False
        Me.hs7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hs6
        '
        Me.hs6.Location = New System.Drawing.Point(389, 413)
        Me.hs6.Name = "hs6"
        Me.hs6.Size = New System.Drawing.Size(55, 19)
        Me.hs6.TabIndex = 79
        Me.hs6.TabStop = False
        Me.hs6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hs5
        '
        Me.hs5.Location = New System.Drawing.Point(335, 413)
        Me.hs5.Name = "hs5"
        Me.hs5.Size = New System.Drawing.Size(55, 19)
        Me.hs5.TabIndex = 78
        Me.hs5.TabStop = False
        Me.hs5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hs4
        '
        Me.hs4.Location = New System.Drawing.Point(281, 413)
        Me.hs4.Name = "hs4"
        Me.hs4.Size = New System.Drawing.Size(55, 19)
        Me.hs4.TabIndex = 77
        Me.hs4.TabStop = False
        Me.hs4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hs3
        '
        Me.hs3.Location = New System.Drawing.Point(227, 413)
        Me.hs3.Name = "hs3"
        Me.hs3.Size = New System.Drawing.Size(55, 19)
        Me.hs3.TabIndex = 76
        Me.hs3.TabStop = False
        Me.hs3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hs1
        '
        Me.hs1.Location = New System.Drawing.Point(119, 413)
        Me.hs1.Name = "hs1"
        Me.hs1.Size = New System.Drawing.Size(55, 19)
        Me.hs1.TabIndex = 75
        Me.hs1.TabStop = False
        Me.hs1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hs2
        '
        Me.hs2.Location = New System.Drawing.Point(173, 413)
        Me.hs2.Name = "hs2"
        Me.hs2.Size = New System.Drawing.Size(55, 19)
        Me.hs2.TabIndex = 74
        Me.hs2.TabStop = False
        Me.hs2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sc7
        '
        Me.sc7.Location = New System.Drawing.Point(443, 395)
        Me.sc7.Name = "sc7"
        Me.sc7.Size = New System.Drawing.Size(55, 19)
        Me.sc7.TabIndex = 73
        Me.sc7.TabStop = False
        Me.sc7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sc6
        '
        Me.sc6.Location = New System.Drawing.Point(389, 395)
        Me.sc6.Name = "sc6"
        Me.sc6.Size = New System.Drawing.Size(55, 19)
        Me.sc6.TabIndex = 72
        Me.sc6.TabStop = False
        Me.sc6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sc5
        '
        Me.sc5.Location = New System.Drawing.Point(335, 395)
        Me.sc5.Name = "sc5"
        Me.sc5.Size = New System.Drawing.Size(55, 19)
        Me.sc5.TabIndex = 71
        Me.sc5.TabStop = False
        Me.sc5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sc4
        '
        Me.sc4.Location = New System.Drawing.Point(281, 395)
        Me.sc4.Name = "sc4"
        Me.sc4.Size = New System.Drawing.Size(55, 19)
        Me.sc4.TabIndex = 70
        Me.sc4.TabStop = False
        Me.sc4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sc3
        '
        Me.sc3.Location = New System.Drawing.Point(227, 395)
        Me.sc3.Name = "sc3"
        Me.sc3.Size = New System.Drawing.Size(55, 19)
        Me.sc3.TabIndex = 69
        Me.sc3.TabStop = False
        Me.sc3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sc1
        '
        Me.sc1.Location = New System.Drawing.Point(119, 395)
        Me.sc1.Name = "sc1"
        Me.sc1.Size = New System.Drawing.Size(55, 19)
        Me.sc1.TabIndex = 68
        Me.sc1.TabStop = False
        Me.sc1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sc2
        '
        Me.sc2.Location = New System.Drawing.Point(173, 395)
        Me.sc2.Name = "sc2"
        Me.sc2.Size = New System.Drawing.Size(55, 19)
        Me.sc2.TabIndex = 67
        Me.sc2.TabStop = False
        Me.sc2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnRight1
        '
        Me.btnRight1.Location = New System.Drawing.Point(635, 18)
        Me.btnRight1.Name = "btnRight1"
        Me.btnRight1.Size = New System.Drawing.Size(29, 21)
        Me.btnRight1.TabIndex = 66
        Me.btnRight1.Text = "→"
        Me.btnRight1.UseVisualStyleBackColor = True
        '
        'btnLeft1
        '
        Me.btnLeft1.Location = New System.Drawing.Point(606, 18)
        Me.btnLeft1.Name = "btnLeft1"
        Me.btnLeft1.Size = New System.Drawing.Size(29, 21)
        Me.btnLeft1.TabIndex = 65
        Me.btnLeft1.Text = "←"
        Me.btnLeft1.UseVisualStyleBackColor = True
        '
        'pbCsScore
        '
        Me.pbCsScore.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pbCsScore.Location = New System.Drawing.Point(53, 40)
        Me.pbCsScore.Name = "pbCsScore"
        Me.pbCsScore.Size = New System.Drawing.Size(610, 350)
        Me.pbCsScore.TabIndex = 0
        Me.pbCsScore.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.pls5)
        Me.TabPage2.Controls.Add(Me.pls4)
        Me.TabPage2.Controls.Add(Me.pls3)
        Me.TabPage2.Controls.Add(Me.hkp)
        Me.TabPage2.Controls.Add(Me.sh5)
        Me.TabPage2.Controls.Add(Me.sh4)
        Me.TabPage2.Controls.Add(Me.sh3)
        Me.TabPage2.Controls.Add(Me.pbCsScosho3)
        Me.TabPage2.Controls.Add(Me.pbCsScosho2)
        Me.TabPage2.Controls.Add(Me.txtH17)
        Me.TabPage2.Controls.Add(Me.txtH16)
        Me.TabPage2.Controls.Add(Me.txtH15)
        Me.TabPage2.Controls.Add(Me.txtH14)
        Me.TabPage2.Controls.Add(Me.txtH13)
        Me.TabPage2.Controls.Add(Me.txtH12)
        Me.TabPage2.Controls.Add(Me.txtH11)
        Me.TabPage2.Controls.Add(Me.txtSs17)
        Me.TabPage2.Controls.Add(Me.txtSs16)
        Me.TabPage2.Controls.Add(Me.txtSs15)
        Me.TabPage2.Controls.Add(Me.txtSs14)
        Me.TabPage2.Controls.Add(Me.txtSs13)
        Me.TabPage2.Controls.Add(Me.txtSs12)
        Me.TabPage2.Controls.Add(Me.txtSs11)
        Me.TabPage2.Controls.Add(Me.TextBox50)
        Me.TabPage2.Controls.Add(Me.TextBox51)
        Me.TabPage2.Controls.Add(Me.TextBox52)
        Me.TabPage2.Controls.Add(Me.TextBox53)
        Me.TabPage2.Controls.Add(Me.TextBox54)
        Me.TabPage2.Controls.Add(Me.TextBox55)
        Me.TabPage2.Controls.Add(Me.TextBox56)
        Me.TabPage2.Controls.Add(Me.txtH7)
        Me.TabPage2.Controls.Add(Me.txtH6)
        Me.TabPage2.Controls.Add(Me.txtH5)
        Me.TabPage2.Controls.Add(Me.txtH4)
        Me.TabPage2.Controls.Add(Me.txtH3)
        Me.TabPage2.Controls.Add(Me.txtH2)
        Me.TabPage2.Controls.Add(Me.txtH1)
        Me.TabPage2.Controls.Add(Me.txtSs7)
        Me.TabPage2.Controls.Add(Me.txtSs6)
        Me.TabPage2.Controls.Add(Me.txtSs5)
        Me.TabPage2.Controls.Add(Me.txtSs4)
        Me.TabPage2.Controls.Add(Me.txtSs3)
        Me.TabPage2.Controls.Add(Me.txtSs2)
        Me.TabPage2.Controls.Add(Me.txtSs1)
        Me.TabPage2.Controls.Add(Me.TextBox8)
        Me.TabPage2.Controls.Add(Me.TextBox9)
        Me.TabPage2.Controls.Add(Me.TextBox10)
        Me.TabPage2.Controls.Add(Me.TextBox11)
        Me.TabPage2.Controls.Add(Me.TextBox12)
        Me.TabPage2.Controls.Add(Me.TextBox13)
        Me.TabPage2.Controls.Add(Me.TextBox14)
        Me.TabPage2.Controls.Add(Me.pbCsScosho1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(717, 455)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "スコア詳細"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label15.Location = New System.Drawing.Point(574, 320)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(67, 12)
        Me.Label15.TabIndex = 125
        Me.Label15.Text = "平均スコア数"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label14.Location = New System.Drawing.Point(346, 320)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(66, 12)
        Me.Label14.TabIndex = 124
        Me.Label14.Text = "平均パット数"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label13.Location = New System.Drawing.Point(177, 320)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 12)
        Me.Label13.TabIndex = 123
        Me.Label13.Text = "平均ショット数"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(524, 400)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(51, 21)
        Me.Label10.TabIndex = 122
        Me.Label10.Text = "Par5"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(524, 373)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(51, 21)
        Me.Label11.TabIndex = 121
        Me.Label11.Text = "Par4"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(524, 346)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(51, 21)
        Me.Label12.TabIndex = 120
        Me.Label12.Text = "Par3"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(126, 400)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(51, 21)
        Me.Label9.TabIndex = 119
        Me.Label9.Text = "Par5"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(126, 373)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(51, 21)
        Me.Label8.TabIndex = 118
        Me.Label8.Text = "Par4"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(126, 346)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(51, 21)
        Me.Label7.TabIndex = 117
        Me.Label7.Text = "Par3"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(460, 373)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(26, 27)
        Me.Label6.TabIndex = 116
        Me.Label6.Text = "="
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(284, 373)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(26, 27)
        Me.Label5.TabIndex = 115
        Me.Label5.Text = "+"
        '
        'pls5
        '
        Me.pls5.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pls5.Location = New System.Drawing.Point(578, 397)
        Me.pls5.Name = "pls5"
        Me.pls5.Size = New System.Drawing.Size(65, 28)
        Me.pls5.TabIndex = 114
        Me.pls5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pls4
        '
        Me.pls4.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pls4.Location = New System.Drawing.Point(578, 370)
        Me.pls4.Name = "pls4"
        Me.pls4.Size = New System.Drawing.Size(65, 28)
        Me.pls4.TabIndex = 113
        Me.pls4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pls3
        '
        Me.pls3.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pls3.Location = New System.Drawing.Point(578, 343)
        Me.pls3.Name = "pls3"
        Me.pls3.Size = New System.Drawing.Size(65, 28)
        Me.pls3.TabIndex = 112
        Me.pls3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hkp
        '
        Me.hkp.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hkp.Location = New System.Drawing.Point(347, 370)
        Me.hkp.Name = "hkp"
        Me.hkp.Size = New System.Drawing.Size(65, 28)
        Me.hkp.TabIndex = 111
        Me.hkp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sh5
        '
        Me.sh5.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.sh5.Location = New System.Drawing.Point(179, 397)
        Me.sh5.Name = "sh5"
        Me.sh5.Size = New System.Drawing.Size(65, 28)
        Me.sh5.TabIndex = 110
        Me.sh5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sh4
        '
        Me.sh4.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.sh4.Location = New System.Drawing.Point(179, 370)
        Me.sh4.Name = "sh4"
        Me.sh4.Size = New System.Drawing.Size(65, 28)
        Me.sh4.TabIndex = 109
        Me.sh4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sh3
        '
        Me.sh3.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.sh3.Location = New System.Drawing.Point(179, 343)
        Me.sh3.Name = "sh3"
        Me.sh3.Size = New System.Drawing.Size(65, 28)
        Me.sh3.TabIndex = 108
        Me.sh3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pbCsScosho3
        '
        Me.pbCsScosho3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.pbCsScosho3.Location = New System.Drawing.Point(22, 304)
        Me.pbCsScosho3.Name = "pbCsScosho3"
        Me.pbCsScosho3.Size = New System.Drawing.Size(663, 130)
        Me.pbCsScosho3.TabIndex = 107
        Me.pbCsScosho3.TabStop = False
        '
        'pbCsScosho2
        '
        Me.pbCsScosho2.Location = New System.Drawing.Point(399, 146)
        Me.pbCsScosho2.Name = "pbCsScosho2"
        Me.pbCsScosho2.Size = New System.Drawing.Size(223, 155)
        Me.pbCsScosho2.TabIndex = 106
        Me.pbCsScosho2.TabStop = False
        '
        'txtH17
        '
        Me.txtH17.Location = New System.Drawing.Point(519, 124)
        Me.txtH17.Name = "txtH17"
        Me.txtH17.Size = New System.Drawing.Size(60, 19)
        Me.txtH17.TabIndex = 105
        Me.txtH17.TabStop = False
        Me.txtH17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtH16
        '
        Me.txtH16.Location = New System.Drawing.Point(519, 106)
        Me.txtH16.Name = "txtH16"
        Me.txtH16.Size = New System.Drawing.Size(60, 19)
        Me.txtH16.TabIndex = 104
        Me.txtH16.TabStop = False
        Me.txtH16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtH15
        '
        Me.txtH15.Location = New System.Drawing.Point(519, 88)
        Me.txtH15.Name = "txtH15"
        Me.txtH15.Size = New System.Drawing.Size(60, 19)
        Me.txtH15.TabIndex = 103
        Me.txtH15.TabStop = False
        Me.txtH15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtH14
        '
        Me.txtH14.Location = New System.Drawing.Point(519, 71)
        Me.txtH14.Name = "txtH14"
        Me.txtH14.Size = New System.Drawing.Size(60, 19)
        Me.txtH14.TabIndex = 102
        Me.txtH14.TabStop = False
        Me.txtH14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtH13
        '
        Me.txtH13.Location = New System.Drawing.Point(519, 53)
        Me.txtH13.Name = "txtH13"
        Me.txtH13.Size = New System.Drawing.Size(60, 19)
        Me.txtH13.TabIndex = 101
        Me.txtH13.TabStop = False
        Me.txtH13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtH12
        '
        Me.txtH12.Location = New System.Drawing.Point(519, 35)
        Me.txtH12.Name = "txtH12"
        Me.txtH12.Size = New System.Drawing.Size(60, 19)
        Me.txtH12.TabIndex = 100
        Me.txtH12.TabStop = False
        Me.txtH12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtH11
        '
        Me.txtH11.Location = New System.Drawing.Point(519, 17)
        Me.txtH11.Name = "txtH11"
        Me.txtH11.Size = New System.Drawing.Size(60, 19)
        Me.txtH11.TabIndex = 99
        Me.txtH11.TabStop = False
        Me.txtH11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSs17
        '
        Me.txtSs17.Location = New System.Drawing.Point(460, 124)
        Me.txtSs17.Name = "txtSs17"
        Me.txtSs17.Size = New System.Drawing.Size(60, 19)
        Me.txtSs17.TabIndex = 98
        Me.txtSs17.TabStop = False
        Me.txtSs17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSs16
        '
        Me.txtSs16.Location = New System.Drawing.Point(460, 106)
        Me.txtSs16.Name = "txtSs16"
        Me.txtSs16.Size = New System.Drawing.Size(60, 19)
        Me.txtSs16.TabIndex = 97
        Me.txtSs16.TabStop = False
        Me.txtSs16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSs15
        '
        Me.txtSs15.Location = New System.Drawing.Point(460, 88)
        Me.txtSs15.Name = "txtSs15"
        Me.txtSs15.Size = New System.Drawing.Size(60, 19)
        Me.txtSs15.TabIndex = 96
        Me.txtSs15.TabStop = False
        Me.txtSs15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSs14
        '
        Me.txtSs14.Location = New System.Drawing.Point(460, 71)
        Me.txtSs14.Name = "txtSs14"
        Me.txtSs14.Size = New System.Drawing.Size(60, 19)
        Me.txtSs14.TabIndex = 95
        Me.txtSs14.TabStop = False
        Me.txtSs14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSs13
        '
        Me.txtSs13.Location = New System.Drawing.Point(460, 53)
        Me.txtSs13.Name = "txtSs13"
        Me.txtSs13.Size = New System.Drawing.Size(60, 19)
        Me.txtSs13.TabIndex = 94
        Me.txtSs13.TabStop = False
        Me.txtSs13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSs12
        '
        Me.txtSs12.Location = New System.Drawing.Point(460, 35)
        Me.txtSs12.Name = "txtSs12"
        Me.txtSs12.Size = New System.Drawing.Size(60, 19)
        Me.txtSs12.TabIndex = 93
        Me.txtSs12.TabStop = False
        Me.txtSs12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSs11
        '
        Me.txtSs11.Location = New System.Drawing.Point(460, 17)
        Me.txtSs11.Name = "txtSs11"
        Me.txtSs11.Size = New System.Drawing.Size(60, 19)
        Me.txtSs11.TabIndex = 92
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
