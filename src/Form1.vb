''' <summary>
''' Turns each of forty-four buttons and one link label on the form into a launcher for a fixed web
''' address. Every handler is bound to its control's event by a Handles clause, ignores its sender
''' and event arguments, and passes a hard-coded address string to Process.Start, which leaves
''' opening it to the operating system. The handlers share no state and need no call order, so any
''' click can come at any time, and a repeated click simply launches again. No handler catches
''' exceptions, so a failed launch surfaces as an unhandled error from the click event.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Handles binds this method to Button1's Click event, so the method's own name does not
    ''' matter. If the control is renamed or removed, this clause must be edited too, or the project
    ''' will not compile.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Whatever Process.Start returns is discarded, so the form never tracks or waits for the
        ' program that opens the address. Two quick clicks start two separate launches.
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1fi4e1rwTsfs6EazOejvGAwn9sz1SxYsg/view")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' This address is written as a query string, while the other buttons use a path form. The
        ' code treats every address as an opaque string and checks none of them, so the only way
        ' to test a changed address is to click its button.
        System.Diagnostics.Process.Start("https://drive.google.com/open?id=1ipmRdrE2sVZnniS-1RRor5nzUx8tuBaJ")
    End Sub

    ''' <summary>
    ''' Each handler repeats the same one-line pattern, and only the address changes. The button
    ''' number in the Handles clause is the sole link between a control and its address, so to find
    ''' which address a button opens, look up its handler by number.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/11PMgYtFIrWbjJWrfPMnxmTovuX3ozMPH/view")
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1Bik6UFqskqfOtDUjrVuJfbuYLZjnbfFS/view")
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1v3zGwz-2u_uF_SiBbYc2GG_d9igHOSyP/view")
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/10C1vXsmhnPfPL9XdNe7_8loynKhiU7KD/view")
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1Ru2ba2l14JGYc6sEzWPhLnCiU6LqAgB1/view")
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1G_O_d6KAaznKk8TpB-Rd8ygqoQcG5Lv2/view")
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/19XD0eLTkyGhFENh-UbwFhDN41CVi7arr/view")
    End Sub

    ''' <summary>
    ''' The sender and e arguments are unused in every handler here. A handler therefore behaves the
    ''' same however the click is raised: by mouse, by keyboard activation of the focused button, or
    ''' by a call to PerformClick.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1vmg6Yy1wTWyBOvc8XVaoMYHFjojwRcTo/view")
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1QRN4Wh8-VWZlUxo4KLveKVbMSXQQSv5Y/view")
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1ebKZ2YlnLI15N3aCN50ATh6o9lsJmfw7/view")
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1dLMDjoaLFuktbvs1hWckVzodZm5DfU5U/view")
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1JERmwiCX742mbjjBXjGLEIKEz8fwNUoz/view")
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1A69xp3KlT3uC4RgpLGYgoS_anHiq1tep/view")
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/16yUYiHS4vJ_iGMu4iFC5gOh4h4na2UkT/view")
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1sBvnvL4H25I-Cad4923BFkUTjtb6R6gj/view")
    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1ZIyweZ4LjHK6-KsCgtoUSdFyqDX8l5or/view")
    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1_rD9Z4WD8iCPj8PK5OoFh7sCjXyEjUHL/view")
    End Sub

    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1ZBeq8E0uq4T3rhyTXsL2fau-0ZeR5S-T/view")
    End Sub

    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/19mkDjfBrtbwOwR_KXQI6nKaP644GQOaQ/view")
    End Sub

    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1YnsfnqpGJR8x64saxgQwp024AiSS8AI6/view")
    End Sub

    ''' <summary>
    ''' The string is passed to Process.Start unchanged. The underscores and hyphens in these
    ''' identifiers are already valid characters in a URL path and need no escaping.
    ''' </summary>
    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/16cwM65rF491msAoQJ1PJHYALGno3GMTZ/view")
    End Sub

    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1llzLs4bHTwo4wLcgqNniPMLEfkw8-TGq/view")
    End Sub

    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/12opxEPZE4UXy-C7LXjtu5kf7pCFYq_aD/view")
    End Sub

    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1Bw1-mYh_RjAOUMVbdxiocW4l12Qn4LlS/view")
    End Sub

    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1ESMuDT8wMjarM5B8dMmTq8qddF6h8iyn/view")
    End Sub

    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1O2wNI1c8afQGzbsvtRnWIE_50STfXeAc/view")
    End Sub

    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1VOElyIL-pn-sySN5XuoZJJnRaFQDZoac/view")
    End Sub

    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1baZrl56acwLVJChV4aT-B2R3mIUc_KDw/view")
    End Sub

    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1s54MGsrdhB_tjweYfgAbIRYmkowBv_X_/view")
    End Sub

    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/11rhfGC6-sah3b22ch90Msua-vii_kmLj/view")
    End Sub

    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1Zn6WYAqyVSECtmIa7PWCTHuh2jUeFkTP/view")
    End Sub

    Private Sub Button34_Click(sender As Object, e As EventArgs) Handles Button34.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1cvltjDP13LqlI1TLLOgYay2k7b1L4pMr/view")
    End Sub

    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1PTzzTPQTRZB1KVdESB7MnjyJ5xU6G3l4/view")
    End Sub

    Private Sub Button36_Click(sender As Object, e As EventArgs) Handles Button36.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1BRETkWyIMHClbcoKDUuraip5IbTs0uSK/view")
    End Sub

    Private Sub Button37_Click(sender As Object, e As EventArgs) Handles Button37.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/19c2Q55hzyF-yM_1IVg08IUg5pYzwF7mp/view")
    End Sub

    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1VuQIOJE8FS-XnahnNvbTntAKs8tOAlaT/view")
    End Sub

    Private Sub Button39_Click(sender As Object, e As EventArgs) Handles Button39.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1fuaTJiiivy2RxWW5TARtiUWRFv3MJYjE/view")
    End Sub

    Private Sub Button40_Click(sender As Object, e As EventArgs) Handles Button40.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/16J4shn2dQLHRNJ4lOzEFdI1ZshI2gVaO/view")
    End Sub

    Private Sub Button41_Click(sender As Object, e As EventArgs) Handles Button41.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1PSSaJ62cwQlb6ZiKrZGxqnLgrmndQx05/view")
    End Sub

    Private Sub Button42_Click(sender As Object, e As EventArgs) Handles Button42.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1GW_TFCGEYuQ3xlLXtRhMAwlgjTSpKG5P/view")
    End Sub

    Private Sub Button43_Click(sender As Object, e As EventArgs) Handles Button43.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/17DSgHZJm-nfVrLxaWwsnF-Lf4o0mbfy7/view")
    End Sub

    ''' <summary>
    ''' This is the last button handler. Nothing enumerates the buttons, so a new button needs both
    ''' its control named in a Handles clause and its own handler holding its address.
    ''' </summary>
    Private Sub Button44_Click(sender As Object, e As EventArgs) Handles Button44.Click
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1SY3ZDWVpz67Vp_jE42NP-9rHKbnaHfw6/view")
    End Sub

    ''' <summary>
    ''' This handler uses LinkClicked rather than Click, so it fires only when a link region of the
    ''' label is activated. The argument e identifies which link was clicked but is ignored, so
    ''' every link area in the label opens the same address.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' This address points to a different site from the button addresses, but the launch works
        ' the same way. As with the buttons, an exception from Process.Start is not caught here.
        System.Diagnostics.Process.Start("https://www.buymeacoffee.com/exampleuser")
    End Sub
End Class
