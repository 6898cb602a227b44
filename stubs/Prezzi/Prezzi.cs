// Stand-in for the interop types of the maker's "Prezzi" price ActiveX control (Interop.Prezzi),
// written from the members that AxPrezzi's wrapper reads. There is no COM here: nothing
// implements these interfaces, so the wrapper's members throw InvalidActiveXStateException.
using System.Runtime.InteropServices;

namespace Prezzi
{
    [ComImport, Guid("8c4f5e43-2a61-4a5e-9a3b-6d2f0e1c7b11"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface _PrezziCtrl
    {
        [DispId(1745027073)] object ErrorMsg { get; }
        [DispId(1745027072)] object MDOP { get; }
        double DKAcquisto { get; }
        double DSCARTO { get; }
        double DFISSOEURO { get; }
        double DKPrezzo { get; }
        double DKMO { get; }
        double DFisso { get; }
        bool Calculate(ref double result);
    }

    [ComImport, Guid("5d0b7a2e-91c4-4f38-b6e7-3a9c2d1f4e20"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface __PrezziCtrl
    {
    }
}
