Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region " Campos "
    ''' <summary>
    ''' With KryptonCheckButton2 this is a pair of page buttons. In the tests, clicking
    ''' KryptonCheckButton2 unchecks this one, hides GroupBox11 and GroupBox26, and shows GroupBox9
    ''' and GroupBox12.
    ''' </summary>
    Friend WithEvents KryptonCheckButton1 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    ''' <summary>
    ''' The tests select this button before KryptonButton1, and together they start bcdedit.exe /set
    ''' {current} nx AlwaysOff.
    ''' </summary>
    Friend WithEvents KryptonCheckButton4 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents KryptonCheckButton3 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    ''' <summary>
    ''' Once KryptonCheckButton4 is chosen, this starts bcdedit with nx AlwaysOff, and the tests
    ''' expect exactly one window afterwards. When bcdedit exits with code 1, that window's text is
    ''' the message telling the user to run as administrator.
    ''' </summary>
    Friend WithEvents KryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' Appends the preferences picked in ComboBox10 to user.js in the Firefox profile, after the
    ''' lines already there. With no pick it creates no user.js. With no profile it shows a message
    ''' that none was found. Each case opens exactly one window in the tests.
    ''' </summary>
    Friend WithEvents KryptonButton2 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonPanel4 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    ''' <summary>
    ''' Closes the window, and the tests expect the program's UI thread to end within 20 seconds
    ''' with the form disposed.
    ''' </summary>
    Friend WithEvents KryptonButton4 As ComponentFactory.Krypton.Toolkit.KryptonButton
    ''' <summary>
    ''' Writes registry values only for the tweak boxes that are ticked or filled in. An unticked
    ''' box leaves its value absent, as NtfsDisableEncryption shows in the tests.
    ''' </summary>
    Friend WithEvents KryptonButton3 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLinkLabel8 As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonLabel12 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents KryptonLinkLabel9 As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    ''' <summary>
    ''' Starts netsh.exe to set the TCP receive-window auto-tuning level to normal.
    ''' </summary>
    Friend WithEvents KryptonButton6 As ComponentFactory.Krypton.Toolkit.KryptonButton
    ''' <summary>
    ''' Starts netsh.exe to set the TCP receive-window auto-tuning level to disabled.
    ''' </summary>
    Friend WithEvents KryptonButton5 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents WinUt As System.Windows.Forms.Panel
    Friend WithEvents KryptonHeader1 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents KryptonButton19 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton20 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton21 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton22 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton15 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton16 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton17 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton18 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton11 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton12 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton13 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton14 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton10 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton9 As ComponentFactory.Krypton.Toolkit.KryptonButton
    ''' <summary>
    ''' The tests click this between b7 and KryptonButton17. Together those clicks are expected to
    ''' start regedit.exe and then control.exe userpasswords, in that order.
    ''' </summary>
    Friend WithEvents KryptonButton8 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton7 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton24 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton23 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Clicking this picture starts explorer.exe with a PayPal donation page.
    ''' </summary>
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Undoes KryptonButton2. user.js goes back to exactly the lines it held before, and the
    ''' written preferences are also taken out of prefs.js, even one that was there beforehand.
    ''' </summary>
    Friend WithEvents KryptonButton25 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel25 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' Opens Dialog1, titled Choose connection speed, and writes a window size from its TrackBar1
    ''' into TextBox9. A value of 512 gives 32120 and 1000 gives 64240, which is the same value the
    ''' tweak tests store as TcpWindowSize.
    ''' </summary>
    Friend WithEvents KryptonButton26 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents b99 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents b9 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents b8 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents b7 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents b6 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents b5 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents b4 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents b3 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents b2 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents b1 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    ''' <summary>
    ''' Hidden when the window first opens, while PerfPan and GroupBox11 are shown.
    ''' </summary>
    Friend WithEvents useful_tools_panel As System.Windows.Forms.Panel
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents KryptonBorderEdge1 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents KryptonBorderEdge2 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents KryptonPanel3 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonBorderEdge3 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents a1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents a2 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents a3 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents a4 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents a5 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents a6 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents a7 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents a8 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents a9 As ComponentFactory.Krypton.Toolkit.KryptonButton
#End Region

End Class
