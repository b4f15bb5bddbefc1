''' <summary>
''' Checks that one picture from each of four resource sets loads and measures 16 by 16 pixels.
''' </summary>
Public Class ResourceTests
	<Fact>
	Public Sub EachResourceSetAnswersItsPictures()
		Dim placeholder As New System.Drawing.Size(16, 16)
		' Reading Size loads each picture first.
		Assert.Equal(placeholder, dektp_qkpn.My.Resources.Resource1.体育.Size)
		Assert.Equal(placeholder, dektp_qkpn.My.Resources.Resource2.音乐1.Size)
		Assert.Equal(placeholder, dektp_qkpn.My.Resources.Resource3._96.Size)
		Assert.Equal(placeholder, dektp_qkpn.My.Resources.Resource4.图片18.Size)
	End Sub
End Class
