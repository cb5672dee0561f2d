''' <summary>
''' A form that shows fixed tip messages and starts background work on a second form. Clicking most
''' labels sets the tip label's text to one of a few fixed messages. Clicking one of three picture
''' boxes shows the FGUI form, starts its sysproxyw worker plus one worker tied to that picture,
''' raises a balloon notification, pauses briefly and closes this form. The tip label's own click
''' handler does nothing.
''' </summary>
Public Class Pokemon
    Private Sub tip_Click(sender As Object, e As EventArgs) Handles tip.Click

    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click
        ' Each label handler replaces the whole tip text instead of appending to it, so only the
        ' message of the last clicked label is visible.
        tip.Text = "TIP:多龙巴鲁托的原型可能是基于笠头螈和隐形战机，尤其指B-2——目前世界上唯一的隐身战略轰炸机"
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        tip.Text = "TIP:大木博士让你自己看地图"
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        tip.Text = "TIP:TLS和AES安全性相同但TLS更隐蔽，Reverse的几个服务商分别为Yunjiasu,Jiasule,Cloudflare和Imperva"
    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click
        tip.Text = "TIP:Phishing Filter服务由cleanbrowsing提供，在启用的节点上可以为你提供钓鱼和恶意网站的过滤"
    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click
        tip.Text = "TIP:服务节点的ip将替代你的真实ip暴露在公网中，Blade Shield可以抵挡超过50Gbps的DDoS攻击，让攻击者无计可施"
    End Sub


    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click
        tip.Text = "TIP:古月鸟潜入水后片刻即可捕获特定种类的鱼，即刺梭鱼，也有可能誤捕了皮卡丘"
    End Sub

    Private Sub Label10_Click(sender As Object, e As EventArgs) Handles Label10.Click
        ' Label10 and Label16 repeat Label4's message, Label11 and Label17 repeat Label5's, and
        ' Label12 and Label18 repeat Label6's, so a wording change must be made in every copy.
        tip.Text = "TIP:TLS和AES安全性相同但TLS更隐蔽，Reverse的几个服务商分别为Yunjiasu,Jiasule,Cloudflare和Imperva"
    End Sub

    Private Sub Label11_Click(sender As Object, e As EventArgs) Handles Label11.Click
        tip.Text = "TIP:Phishing Filter服务由cleanbrowsing提供，在启用的节点上可以为你提供钓鱼和恶意网站的过滤"
    End Sub

    Private Sub Label12_Click(sender As Object, e As EventArgs) Handles Label12.Click
        tip.Text = "TIP:服务节点的ip将替代你的真实ip暴露在公网中，Blade Shield可以抵挡超过50Gbps的DDoS攻击，让攻击者无计可施"
    End Sub

    Private Sub Label14_Click(sender As Object, e As EventArgs) Handles Label14.Click
        tip.Text = "TIP:牙牙基于肉食性恐龙的幼龙或日本特摄片中的怪兽"
    End Sub

    Private Sub Label15_Click(sender As Object, e As EventArgs) Handles Label15.Click
        tip.Text = "TIP:大木博士让你自己看地图"
    End Sub

    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click
        ' Label1, Label9 and Label15 share this same message.
        tip.Text = "TIP:大木博士让你自己看地图"
    End Sub

    Private Sub Label16_Click(sender As Object, e As EventArgs) Handles Label16.Click
        tip.Text = "TIP:TLS和AES安全性相同但TLS更隐蔽，Reverse的几个服务商分别为Yunjiasu,Jiasule,Cloudflare和Imperva"
    End Sub

    Private Sub Label17_Click(sender As Object, e As EventArgs) Handles Label17.Click
        tip.Text = "TIP:Phishing Filter服务由cleanbrowsing提供，在启用的节点上可以为你提供钓鱼和恶意网站的过滤"
    End Sub


    Private Sub Label18_Click(sender As Object, e As EventArgs) Handles Label18.Click
        tip.Text = "TIP:服务节点的ip将替代你的真实ip暴露在公网中，Blade Shield可以抵挡超过50Gbps的DDoS攻击，让攻击者无计可施"
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        FGUI.Show()
        ' RunWorkerAsync throws InvalidOperationException if the worker is already busy, so these
        ' handlers rely on sysproxyw being idle when they start it.
        FGUI.sysproxyw.RunWorkerAsync()
        FGUI.dragapultw.RunWorkerAsync()
        ' The balloon is raised as soon as the workers are started, not after they complete.
        FGUI.NotifyIcon1.ShowBalloonTip(5000, "神龟翻滚", "连接成功！", ToolTipIcon.Info)
        ' Sleep blocks the UI thread for 500 ms before this form closes, and no events are handled
        ' during that time.
        System.Threading.Thread.Sleep(500)
        Me.Close()
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        FGUI.Show()
        FGUI.sysproxyw.RunWorkerAsync()
        ' Only this second worker differs between the three picture handlers; each one starts
        ' sysproxyw.
        FGUI.cramorantw.RunWorkerAsync()
        FGUI.NotifyIcon1.ShowBalloonTip(5000, "神龟翻滚", "连接成功！", ToolTipIcon.Info)
        System.Threading.Thread.Sleep(500)
        Me.Close()
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        FGUI.Show()
        FGUI.sysproxyw.RunWorkerAsync()
        ' Here axeww is started in place of dragapultw or cramorantw.
        FGUI.axeww.RunWorkerAsync()
        FGUI.NotifyIcon1.ShowBalloonTip(5000, "神龟翻滚", "连接成功！", ToolTipIcon.Info)
        System.Threading.Thread.Sleep(500)
        Me.Close()
    End Sub
End Class
