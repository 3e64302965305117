<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tbenclosure As System.Windows.Forms.TextBox
    Friend WithEvents tbsourceurl As System.Windows.Forms.TextBox
    Friend WithEvents tbguid As System.Windows.Forms.TextBox
    Friend WithEvents tbcomments As System.Windows.Forms.TextBox
    Friend WithEvents tbauthor As System.Windows.Forms.TextBox
    Friend WithEvents tbdescription As System.Windows.Forms.TextBox
    Friend WithEvents tblink As System.Windows.Forms.TextBox
    Friend WithEvents tbtitle As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cbIsPermalink As System.Windows.Forms.CheckBox
    Friend WithEvents cbunesco As System.Windows.Forms.ComboBox
    Friend WithEvents cbdirectriz As System.Windows.Forms.ComboBox
    Friend WithEvents tbmediacopyrighturl As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents tbmediathumbnailurl As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents tbmediakeywords As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents tbmediacontentlang As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents tbmediacontentheight As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents tbmediacontentduration As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents tbmediacontentsamplingrate As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents tbmediacontentchannels As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents tbmediacontentframerate As System.Windows.Forms.TextBox
    Friend WithEvents tbmediacontentbitrate As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents tbmediacontentwidth As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents tbmediacontentfilesize As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents tbmediacontenturl As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents tbmediacredit1 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents tbitunesduration As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents tbitunesauthor As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents tbituneskeywords As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents tbitunessummary As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents tbitunessubtitle As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents btgenerar As System.Windows.Forms.Button
    Friend WithEvents dtppubdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtppubtime As System.Windows.Forms.DateTimePicker
    Friend WithEvents tbauthor2 As System.Windows.Forms.TextBox
    Friend WithEvents btSource As System.Windows.Forms.Button
    Friend WithEvents ofdSource As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btguid As System.Windows.Forms.Button
    Friend WithEvents tbsourcetitle As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TbLocalidad As System.Windows.Forms.TextBox
    Friend WithEvents TbCalle As System.Windows.Forms.TextBox
    Friend WithEvents TbPais As System.Windows.Forms.TextBox
    Friend WithEvents TbCodigoPostal As System.Windows.Forms.TextBox
    Friend WithEvents TbProvincia As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents RbLive As System.Windows.Forms.RadioButton
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents RbVoD As System.Windows.Forms.RadioButton
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents dtpgpublishdateFecha As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpgstartFecha As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpgendFecha As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpgstartHora As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpgendHora As System.Windows.Forms.DateTimePicker
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Tbgimagelink05 As System.Windows.Forms.TextBox
    Friend WithEvents Tbgimagelink09 As System.Windows.Forms.TextBox
    Friend WithEvents Tbgimagelink04 As System.Windows.Forms.TextBox
    Friend WithEvents Tbgimagelink08 As System.Windows.Forms.TextBox
    Friend WithEvents Tbgimagelink03 As System.Windows.Forms.TextBox
    Friend WithEvents Tbgimagelink07 As System.Windows.Forms.TextBox
    Friend WithEvents Tbgimagelink02 As System.Windows.Forms.TextBox
    Friend WithEvents Tbgimagelink06 As System.Windows.Forms.TextBox
    Friend WithEvents Tbgimagelink01 As System.Windows.Forms.TextBox
    Friend WithEvents Tbgimagelink00 As System.Windows.Forms.TextBox
    Friend WithEvents CbPubdate As System.Windows.Forms.CheckBox
    Friend WithEvents cbLocationIncluir As System.Windows.Forms.CheckBox
    Friend WithEvents btCopiarmediacategory As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents btCopiarmediadescription As System.Windows.Forms.Button
    Friend WithEvents tbmediadescription As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents btCopiarmediatitle As System.Windows.Forms.Button
    Friend WithEvents tbmediatitle As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents tbmediacopyright As System.Windows.Forms.TextBox
    Friend WithEvents tbmediathumbnailwidth As System.Windows.Forms.TextBox
    Friend WithEvents tbmediathumbnailheight As System.Windows.Forms.TextBox
    Friend WithEvents cbmediaunesco As System.Windows.Forms.ComboBox
    Friend WithEvents cbmediadirectriz As System.Windows.Forms.ComboBox
    Friend WithEvents btCopiarmediathumbnail As System.Windows.Forms.Button
    Friend WithEvents tbmediacredit3rol As System.Windows.Forms.TextBox
    Friend WithEvents tbmediacredit3 As System.Windows.Forms.TextBox
    Friend WithEvents tbmediacredit2rol As System.Windows.Forms.TextBox
    Friend WithEvents tbmediacredit2 As System.Windows.Forms.TextBox
    Friend WithEvents tbmediacredit1rol As System.Windows.Forms.TextBox
    Friend WithEvents cbmediacontentexpression As System.Windows.Forms.ComboBox
    Friend WithEvents cbmediacontentisdefault As System.Windows.Forms.CheckBox
    Friend WithEvents cbmediacontentmedium As System.Windows.Forms.ComboBox
    Friend WithEvents btCopiarmediacontenturl As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents cbmediagroupUsar As System.Windows.Forms.CheckBox
    Friend WithEvents btObtenerdatosdearchivo As System.Windows.Forms.Button
    Friend WithEvents btmediagroup4 As System.Windows.Forms.Button
    Friend WithEvents btmediagroup3 As System.Windows.Forms.Button
    Friend WithEvents btmediagroup2 As System.Windows.Forms.Button
    Friend WithEvents btmediagroup1 As System.Windows.Forms.Button
    Friend WithEvents btmediagroup5 As System.Windows.Forms.Button
    Friend WithEvents btmediagroup6 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btitunesduration As System.Windows.Forms.Button
    Friend WithEvents btitunesauthor As System.Windows.Forms.Button
    Friend WithEvents btitunessummary As System.Windows.Forms.Button
    Friend WithEvents btituneskeyword As System.Windows.Forms.Button
    Friend WithEvents btCalcularmediathumbnail As System.Windows.Forms.Button
    Friend WithEvents btgenerarlinea As System.Windows.Forms.Button
    Friend WithEvents btTestLink As System.Windows.Forms.Button
    Friend WithEvents btmediacontentProbar As System.Windows.Forms.Button
    Friend WithEvents PBmediathumbnail As System.Windows.Forms.PictureBox
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btgimagelinkprobar As System.Windows.Forms.Button
    Friend WithEvents PBgimagelink09 As System.Windows.Forms.PictureBox
    Friend WithEvents PBgimagelink08 As System.Windows.Forms.PictureBox
    Friend WithEvents PBgimagelink07 As System.Windows.Forms.PictureBox
    Friend WithEvents PBgimagelink06 As System.Windows.Forms.PictureBox
    Friend WithEvents PBgimagelink05 As System.Windows.Forms.PictureBox
    Friend WithEvents PBgimagelink04 As System.Windows.Forms.PictureBox
    Friend WithEvents PBgimagelink03 As System.Windows.Forms.PictureBox
    Friend WithEvents PBgimagelink02 As System.Windows.Forms.PictureBox
    Friend WithEvents PBgimagelink01 As System.Windows.Forms.PictureBox
    Friend WithEvents PBgimagelink00 As System.Windows.Forms.PictureBox
    Friend WithEvents btenclosurecopiar As System.Windows.Forms.Button
    Friend WithEvents cbenclosuretype As System.Windows.Forms.ComboBox
    Friend WithEvents tbenclosurelength As System.Windows.Forms.TextBox
    Friend WithEvents btsourceobtenerdeurl As System.Windows.Forms.Button
    Friend WithEvents btenclosureprobar As System.Windows.Forms.Button
    Friend WithEvents cbmediacontenttype As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents tbgeorsspoint As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label

    Dim mediagroupmedioseleccionado As Integer

End Class
