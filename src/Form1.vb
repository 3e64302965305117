Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Loads entry medio into the single set of form controls shared by all entries. Every control
    ''' is overwritten, so unsaved edits to the entry on screen are lost unless GuardaMedio runs for
    ''' it first.
    ''' </summary>
    Private Sub MuestraMedio(ByVal medio As Integer)
        tbmediacontenturl.Text = mediagroupmedios(medio).url
        tbmediacontentfilesize.Text = mediagroupmedios(medio).filesize
        ' The type combo has no list, so its text is set as stored. For medium and expression,
        ' SelectedItem only selects a value already among the combo's items; a stored value not in
        ' the list leaves the previous selection showing, and a later save would write that value
        ' back.
        cbmediacontenttype.Text = mediagroupmedios(medio).type
        cbmediacontentmedium.SelectedItem = mediagroupmedios(medio).medium
        cbmediacontentexpression.SelectedItem = mediagroupmedios(medio).expression
        tbmediacontentbitrate.Text = mediagroupmedios(medio).bitrate
        tbmediacontentframerate.Text = mediagroupmedios(medio).framerate
        tbmediacontentsamplingrate.Text = mediagroupmedios(medio).samplingrate
        tbmediacontentchannels.Text = mediagroupmedios(medio).channels
        tbmediacontentduration.Text = mediagroupmedios(medio).duration
        tbmediacontentheight.Text = mediagroupmedios(medio).height
        tbmediacontentwidth.Text = mediagroupmedios(medio).width
        tbmediacontentlang.Text = mediagroupmedios(medio).lang
        cbmediacontentisdefault.Checked = mediagroupmedios(medio).isDefault
    End Sub
    ''' <summary>
    ''' Copies the form back into entry medio. It must touch the same fields as MuestraMedio, so a
    ''' field added to one needs adding to the other.
    ''' </summary>
    Private Sub GuardaMedio(ByVal medio As Integer)
        mediagroupmedios(medio).url = tbmediacontenturl.Text
        mediagroupmedios(medio).filesize = tbmediacontentfilesize.Text
        ' The type is read from Text, so a type typed in is kept. Medium and expression read
        ' SelectedItem, so text typed into them but not picked from their list is not kept. With
        ' nothing selected, CStr returns Nothing rather than an empty string.
        mediagroupmedios(medio).type = cbmediacontenttype.Text
        mediagroupmedios(medio).medium = CStr(cbmediacontentmedium.SelectedItem)
        mediagroupmedios(medio).expression = CStr(cbmediacontentexpression.SelectedItem)
        mediagroupmedios(medio).bitrate = tbmediacontentbitrate.Text
        mediagroupmedios(medio).framerate = tbmediacontentframerate.Text
        mediagroupmedios(medio).samplingrate = tbmediacontentsamplingrate.Text
        mediagroupmedios(medio).channels = tbmediacontentchannels.Text
        mediagroupmedios(medio).duration = tbmediacontentduration.Text
        mediagroupmedios(medio).height = tbmediacontentheight.Text
        mediagroupmedios(medio).width = tbmediacontentwidth.Text
        mediagroupmedios(medio).lang = tbmediacontentlang.Text
        mediagroupmedios(medio).isDefault = cbmediacontentisdefault.Checked
    End Sub
End Class
