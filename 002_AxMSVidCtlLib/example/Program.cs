// A host program's few lines: the video control on a form, its StateChange event shown in the title.
using System;
using System.Windows.Forms;
using AxMSVidCtlLib;

static class Program
{
    [STAThread]
    static void Main()
    {
        var form = new Form { Text = "AxMSVidCtl example" };
        var player = new AxMSVidCtl { Dock = DockStyle.Fill };
        player.StateChange += (sender, e) => form.Text = "State: " + e.currState;
        form.Controls.Add(player);
        Application.Run(form);
    }
}
