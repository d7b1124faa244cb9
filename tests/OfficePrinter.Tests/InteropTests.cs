using System;
using System.Linq;
using System.Runtime.InteropServices;
using Xunit;

// Early-bound calls reach the slot their member takes in the type library: after IDispatch's seven,
// Application, Creator and Parent, then the interface's own members in the library's order.
public class InteropTests
{
    static int[] Slots(Type type, params string[] members) =>
        members.Select(name => Marshal.GetComSlotForMethodInfo(type.GetMethod(name))).ToArray();

    [Fact]
    public void DualInterfacesTakeTheTypeLibrarySlots()
    {
        Assert.Equal(new[] { 7, 8, 9, 10, 11 },
            Slots(typeof(ComShapeObjects.IPositionedObject), "get_Application", "get_Creator", "get_Parent", "Clear", "get_Position"));
        Assert.Equal(new[] { 7, 8, 9, 10, 12, 14, 16, 18, 20, 22, 24, 26, 28, 30, 32, 34 },
            Slots(typeof(TextEffectInterop.ITextEffectFormat), "get_Application", "get_Creator", "get_Parent", "get_Alignment",
                "get_FontBold", "get_FontItalic", "get_FontName", "get_FontSize", "get_KernedPairs", "get_NormalizedHeight",
                "get_PresetShape", "get_PresetTextEffect", "get_RotatedChars", "get_Text", "get_Tracking", "ToggleVerticalText"));
    }
}
