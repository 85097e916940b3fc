<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmpresenterhelp
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(376, 392)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.RichTextBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(368, 348)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Dalrevex Presenter Basics"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage2.Location = New System.Drawing.Point(4, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(368, 366)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Using the Dalrevex Presenter editor"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 400)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(240, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "&Return to Dalrevex Help Viewer"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(16, 0)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(336, 344)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = "" & Global.Microsoft.VisualBasic.ChrW(10) & "Dalrevex Presenter Help" & Global.Microsoft.VisualBasic.ChrW(10) & "Create slideshows with high-quality pre-rendered transitions for use in present" & _
                    "ations. Slideshows can be set to loop continuously (and can be timed) if needed." & _
                    "" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Comes with Editor (to organize your slideshow, and to render it), and Client (dep" & _
                    "loyed with the slideshow for playback). Writes 24-bit bitmaps for superb picture" & _
                    " quality and crossfades, and can render to various resolutions." & Global.Microsoft.VisualBasic.ChrW(10) & "With simplistic coding, the small program contains numer" & _
                    "ous transitions, and renders images quickly.* Requires no additional DLLs for re" & _
                    "ndering. The Client uses as little memory as possible to still provide smooth tr" & _
                    "ansitions, and is optimized to be fast and efficient." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Using the Client:" & Global.Microsoft.VisualBasic.ChrW(10) & "There are var" & _
                    "ious features that you can use to manipulate the playback of the slideshow." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "- Dra" & _
                    "wing:" & Global.Microsoft.VisualBasic.ChrW(10) & "   - Press the number keys from 1-8 (not the number pad on the right)" & _
                    " to change the drawing color." & Global.Microsoft.VisualBasic.ChrW(10) & "   - Press P to toggle click-and-drag drawing. Cl" & _
                    "icking and holding the left mouse button while moving the mouse draws a line on " & _
                    "the image." & Global.Microsoft.VisualBasic.ChrW(10) & "   - Press D to toggle constant drawing. A line will be constantly dr" & _
                    "awn at the cursor." & Global.Microsoft.VisualBasic.ChrW(10) & "   - Press E to erase any drawing on the image." & Global.Microsoft.VisualBasic.ChrW(10) & "- Curso" & _
                    "r:" & Global.Microsoft.VisualBasic.ChrW(10) & "   - Press 9 to make the cursor invisible." & Global.Microsoft.VisualBasic.ChrW(10) & "   - Press 0 to mak" & _
                    "e the cursor appear (the default arrow)." & Global.Microsoft.VisualBasic.ChrW(10) & "- Titles:" & Global.Microsoft.VisualBasic.ChrW(10) & "   - P" & _
                    "ress N to make the title of the image appear in a gray box at the bottom (the ti" & _
                    "tle will be in quotes). Press again to make it disappear." & Global.Microsoft.VisualBasic.ChrW(10) & "   - Press M to toggle" & _
                    " the title of the image (without quotes)." & Global.Microsoft.VisualBasic.ChrW(10) & "- Locking:" & Global.Microsoft.VisualBasic.ChrW(10) & "   - Press L to toggle " & _
                    "locking. This will prevent the slide from advancing when enabled, to avoid accid" & _
                    "entally pressing a key or clicking." & Global.Microsoft.VisualBasic.ChrW(10) & "   - Locking does not work for timed slidesh" & _
                    "ows." & Global.Microsoft.VisualBasic.ChrW(10) & "- Exiting:" & Global.Microsoft.VisualBasic.ChrW(10) & "   - Press Escape to exit the slideshow." & Global.Microsoft.VisualBasic.ChrW(10) & "   - L" & _
                    "ooped slideshows will not exit until Escape is pressed, while non-looped slidesh" & _
                    "ows will exit when they have completed." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Additional Notes:" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "- *Render time depends on" & _
                    " your processor. I recommend using a computer with at least a decent 500MHz proc" & _
                    "essor." & Global.Microsoft.VisualBasic.ChrW(10) & "- I have tested the program on various computers. On a Pentium 4 2.4GHz(N" & _
                    "orthwood, 533FSB / 512 L2) computer with Windows XP, the rendering and playback " & _
                    "speed was more than adequate. On a 1.67GHz AMD Athlon XP 2000+ (128 L1 / 256 L2)" & _
                    " computer with Windows Millenium, the rendering speed was lightning fast and the" & _
                    " playback had no delays. On an old 333MHz AMD K6 -2 (512 L2) computer with Windo" & _
                    "ws 98, the rendering speed was interminable and the playback was rediculously sl" & _
                    "ow (in 24-bit color depth - in 16-bit it was usable, but slow)" & _
                    "  -  (Render" & _
                    "ing speeds are for the Crossfade transition)" & Global.Microsoft.VisualBasic.ChrW(10) & "- True crossfades of images requir" & _
                    "e the display adapter to be set to a 24-bit or 32-bit color depth (both during r" & _
                    "endering and playback)." & Global.Microsoft.VisualBasic.ChrW(10) & "- The editor is supplied with 19 co" & _
                    "lor slides to begin with. To add more, simply copy them to the program's directo" & _
                    "ry." & Global.Microsoft.VisualBasic.ChrW(10) & "- The editor saves projects by creating directories in the folder it is in" & _
                    ". Other folders that aren't made by the program (and don't contain the appropria" & _
                    "te files) will show up as a project in the program. Opening them will crash the " & _
                    "program." & Global.Microsoft.VisualBasic.ChrW(10) & "- Double-click on a picture in the editor to view it full-size." & Global.Microsoft.VisualBasic.ChrW(10) & "- When pl" & _
                    "aying back slideshows of a different resolution than that of your display adapte" & _
                    "r, the images will automatically be scaled accordingly." & Global.Microsoft.VisualBasic.ChrW(10) & "- When you remove a" & _
                    " slide, the order of your slideshow will be reset. This is not of relevance if y" & _
                    "ou have not reordered your slides."
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.Label2)
        Me.TabPage3.Controls.Add(Me.Panel1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(368, 348)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Dalrevex Presenter Tutorial"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(312, 40)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Dalrevex Presenter Tutorial"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(280, 24)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Using the editor"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(40, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(280, 24)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "-Adding/removing slides"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(44, 144)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(280, 24)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "-Customising slides"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(40, 176)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(280, 24)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "-Showing off a presentation"
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(8, 64)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(344, 192)
        Me.Panel1.TabIndex = 5
        '
        'frmpresenterhelp
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(368, 422)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "frmpresenterhelp"
        Me.Text = "Dalrevex Presenter Help"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
