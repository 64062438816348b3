''' <summary>
''' Shows one of each NorlaVo control on a form, with a row of buttons that open the dialogs and
''' call the helpers; each button's result appears in the status line.
''' </summary>
Module Program
    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment on the UI thread for its COM-based parts,
    ''' such as the clipboard, drag and drop and common dialogs.
    ''' </summary>
    <STAThread>
    Sub Main()
        Application.Run(New ShowcaseForm())
    End Sub
End Module

Public Class ShowcaseForm
    Inherits Form

    ''' <summary>
    ''' Every button's Click handler from AddButton writes into this one label. It is added after
    ''' the buttons, so it sits at the end of the bottom row.
    ''' </summary>
    Private ReadOnly status As New Label() With {.AutoSize = True, .Text = "Results show here."}

    Public Sub New()
        Text = "NorlaVo"
        ClientSize = New Size(960, 620)
        BackColor = Color.White

        ' progress and spots are kept in locals because the Shown handler below starts them once
        ' the form is visible.
        Dim progress As New BSProgressBar() With {.BSBackColor = Color.MediumSeaGreen}
        Dim spots As New SpecialEffectsPanel() With {.Size = New Size(220, 140), .LineLand = 1, .LineColor = Color.Silver}
        Dim panel As New MyPanel() With {.BackColor = Color.Lavender}
        panel.Controls.Add(New Label() With {.Text = "MyPanel", .AutoSize = True})
        Dim shown As New FlowLayoutPanel() With {.Dock = DockStyle.Fill, .Padding = New Padding(8)}
        ' The order of this array is the left-to-right flow order of the showcase.
        shown.Controls.AddRange(New Control() {New BSCheckBoxX(), New BSCode(), New BSImgAButton(), New BSImgAutoButton(),
                                               New BSLabel() With {.BSText = "BSLabel"}, progress, New BSQueryTextBox(),
                                               New BSStatisticalCard(), New BSTopBar(), panel, spots})

        Dim buttons As New FlowLayoutPanel() With {.Dock = DockStyle.Bottom, .Height = 80, .Padding = New Padding(8)}
        ' Each lambda runs only when its button is clicked, so every click builds a fresh dialog.
        ' ShowDialog(Me) makes this form its owner, and the DialogResult name becomes the status
        ' text.
        AddButton(buttons, "Success", Function() New 成功通知信息().ShowDialog(Me).ToString())
        AddButton(buttons, "Prompt", Function() New 提示通知信息().ShowDialog(Me).ToString())
        AddButton(buttons, "Error", Function() New 错误通知信息().ShowDialog(Me).ToString())
        AddButton(buttons, "Confirm", Function() New 确认继续通知().ShowDialog(Me).ToString())
        AddButton(buttons, "New entry", Function() New 新建信息模板().ShowDialog(Me).ToString())
        AddButton(buttons, "Sounds", Function() $"sounds started: {BSMusic.Trueduang()}, {BSMusic.Errorduang()}")
        AddButton(buttons, "INI", Function()
                                      ' Writes and then reads back the same section and key, so
                                      ' the status line shows the round trip. The "s" format gives
                                      ' a sortable timestamp such as 2024-01-31T09:05:00.
                                      BSini.WriteINI("Example", "Opened", DateTime.Now.ToString("s"))
                                      Return "Config.ini, Example/Opened = " & BSini.GetINI("Example", "Opened")
                                  End Function)
        AddButton(buttons, "MD5", Function() "MD5 of ""NorlaVo"": " & BSMD5.Getstrmd5("NorlaVo"))
        AddButton(buttons, "Machine id", Function() "machine id: " & BSHardWare.GetNetWork())
        buttons.Controls.Add(status)

        ' Docking lays children out from the last added back to the first. buttons takes the
        ' bottom strip first and shown fills what remains; swapping these two Adds would let shown
        ' cover the button row.
        Controls.Add(shown)
        Controls.Add(buttons)
        ' The animations start in Shown so that they begin only when the form is on screen.
        AddHandler Me.Shown, Sub()
                                 progress.BSStart()
                                 spots.InitializationSpot()
                             End Sub
    End Sub

    Private Sub AddButton(ByVal row As FlowLayoutPanel, ByVal caption As String, ByVal action As Func(Of String))
        Dim button As New Button() With {.Text = caption, .AutoSize = True}
        ' The lambda captures caption and action, and action runs on every click. An exception
        ' from action leaves the Click handler and does not reach the status line.
        AddHandler button.Click, Sub() status.Text = caption & ": " & action()
        row.Controls.Add(button)
    End Sub
End Class
