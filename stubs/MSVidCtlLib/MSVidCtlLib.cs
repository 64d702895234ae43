// Stand-in for the interop types of the Windows video control's type library (MSVidCtlLib),
// which these machines cannot have. It is not the real player: plain interfaces and enums with
// only the members that 002_AxMSVidCtlLib/src/AxMSVidCtl.cs uses, so that the wrapper builds and
// its own code runs. No class implements IMSVidCtl here, so the wrapper never has a player.
namespace MSVidCtlLib
{
    using System;

    public enum MSVidCtlStateList { }
    public enum DisplaySizeList { }

    public interface MSVidFeatures { }
    public interface MSVidInputDevice { }
    public interface MSVidInputDevices { }
    public interface MSVidOutputDevices { }
    public interface MSVidAudioRenderer { }
    public interface MSVidAudioRendererDevices { }
    public interface MSVidVideoRendererDevices { }
    public interface IMSVidVideoRenderer { }

    public interface IMSVidCtl
    {
        bool AutoSize { get; set; }
        uint BackColor { get; set; }
        bool Enabled { get; set; }
        bool TabStop { get; set; }
        IntPtr Window { get; }
        DisplaySizeList DisplaySize { get; set; }
        bool MaintainAspectRatio { get; set; }
        uint ColorKey { get; set; }
        MSVidVideoRendererDevices VideoRenderersAvailable { get; }
        MSVidAudioRendererDevices AudioRenderersAvailable { get; }
        MSVidFeatures FeaturesAvailable { get; }
        MSVidInputDevice InputActive { get; set; }
        MSVidOutputDevices OutputsActive { get; set; }
        IMSVidVideoRenderer VideoRendererActive { get; set; }
        MSVidAudioRenderer AudioRendererActive { get; set; }
        MSVidFeatures FeaturesActive { get; set; }
        MSVidCtlStateList State { get; }
        object ServiceProvider { set; }
        MSVidInputDevices get_InputsAvailable(string categoryGuid);
        MSVidOutputDevices get_OutputsAvailable(string categoryGuid);
        MSVidInputDevices get__InputsAvailable(ref Guid categoryGuid);
        MSVidOutputDevices get__OutputsAvailable(ref Guid categoryGuid);
        void View(ref object v);
        void ViewNext(ref object v);
        void Build();
        void Pause();
        void Run();
        void Stop();
        void Decompose();
        void DisableVideo();
        void DisableAudio();
        void Refresh();
    }

    public interface _IMSVidCtlEvents
    {
        void StateChange(MSVidCtlStateList prevState, MSVidCtlStateList currState);
        void Error(short number, ref string description, int scode, string source, string helpFile, int helpContext, ref sbyte cancelDisplay);
        void MouseUp(short button, short shift, int x, int y);
        void MouseMove(short button, short shift, int x, int y);
        void MouseDown(short button, short shift, int x, int y);
        void KeyUp(ref short keyCode, short shift);
        void KeyPress(ref short keyAscii);
        void KeyDown(ref short keyCode, short shift);
        void DblClick();
        void Click();
    }
}
