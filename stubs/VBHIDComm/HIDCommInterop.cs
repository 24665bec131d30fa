// Stand-in for the interop interfaces of the USB HID ActiveX control (VBHIDComm), which is
// outside code that can't be had here: the members that AxHIDComm.cs calls, nothing more.
namespace VBHIDComm {
    using System;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Declared without ComImport, so only managed classes such as the HIDComm stub can implement
    /// it, and a real COM control object can't be cast to it, unlike the imported interop
    /// interface.
    /// </summary>
    [Guid("3b3a0bd0-61c2-4d38-9b1e-7a0e3c6f2a11")]
    public interface _HIDComm {
        short VID { get; }
        short PID { get; }
        short Version { get; }
        string Manufacturer { get; }
        string Product { get; }
        string Serial { get; }
        short Usage { get; }
        short UsagePage { get; }
        bool Connected { get; }
        int TimeOut { get; set; }
        byte ReportID { get; }
        int MatchVID { get; }
        int MatchPID { get; }
        int MatchVersion { get; }
        short MatchMethod { get; }
        string MatchManufacturer { get; }
        string MatchProduct { get; }
        string MatchSerial { get; }
        Array GetFeature(int size);
        void WriteTo(ref Array buffer, ref int size);
        bool SetFeature(ref Array buffer, int size);
        void ShowAbout();
        void Uninit();
        object Browse();
        int Connect();
        int ConnectToPath(ref string path);
        void Disconnect();
        Array ReadFrom(ref int size);
    }

    [Guid("5d1e8c4a-2f07-4b6e-a9d3-0c8f1e27b640")]
    public interface __HIDComm {
        void ConnectSuccess(int status);
        void ConnectFailure(int status);
        void ReadSuccess(int status, int bytesRead);
        void ReadFailure(int status, int bytesRead);
        void WriteSuccess(int status, int bytesWritten);
        void WriteFailure(int status, int bytesWritten);
        void Disconnected(int status);
    }
}
