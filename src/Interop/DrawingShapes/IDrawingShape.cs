/*
 * Binds to an existing dual COM interface that describes a drawn shape's line and fill appearance:
 * colours, arrowheads at both ends, dash style, pattern, style, transparency, visibility, weight
 * and inset. Every property except Application, Creator and Parent has both a getter and a setter,
 * and each call goes to the COM object through the runtime. Member order fixes the COM slot order
 * and the DispIds fix late-bound access, so neither may be rearranged.
 */
namespace Interop.DrawingShapes {
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// The Guid is the interface id requested when a COM object is cast to this type; changing it
    /// breaks that cast.
    /// </summary>
    [ComImport()]
    [Guid("9149347F-5A91-11CF-8700-00AA0060263B")]
    [TypeLibType(4288)]
    [ComVisible(true)]
    public interface IDrawingShape {
        /// <summary>
        /// Application and Parent come back as IDispatch pointers typed as object, so their members
        /// are reachable only by late binding or by a cast to a known interface.
        /// </summary>
        [DispId(2001)]
        object Application {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(2001)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }
        
        /// <summary>
        /// Creator is a plain int with no setter.
        /// </summary>
        [DispId(2002)]
        int Creator {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(2002)]
            get;
        }
        
        [DispId(1)]
        object Parent {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }
        
        /// <summary>
        /// BackColor and ForeColor are the only members here marshaled as interface pointers in
        /// both directions, so the setter passes a COM interface pointer to the object it is given.
        /// </summary>
        [DispId(100)]
        ColorValue BackColor {
            [DispId(100)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            [DispId(100)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.Interface)]
            set;
        }
        
        /// <summary>
        /// The begin arrowhead trio at DispIds 101 to 103 mirrors the end trio at 105 to 107, and
        /// DashStyle sits between them at 104. These types carry no MarshalAs attribute and use
        /// default marshaling.
        /// </summary>
        [DispId(101)]
        LineArrowheadLength BeginArrowheadLength {
            [DispId(101)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(101)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        [DispId(102)]
        LineArrowheadStyle BeginArrowheadStyle {
            [DispId(102)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(102)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        [DispId(103)]
        LineArrowheadWidth BeginArrowheadWidth {
            [DispId(103)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: In()]
            [DispId(103)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        [DispId(104)]
        LineDashStyle DashStyle {
            [DispId(104)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: In()]
            [DispId(104)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        [DispId(105)]
        LineArrowheadLength EndArrowheadLength {
            [DispId(105)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: In()]
            [DispId(105)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        [DispId(106)]
        LineArrowheadStyle EndArrowheadStyle {
            [DispId(106)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(106)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        [DispId(107)]
        LineArrowheadWidth EndArrowheadWidth {
            [DispId(107)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(107)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        [DispId(108)]
        ColorValue ForeColor {
            [DispId(108)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            [DispId(108)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.Interface)]
            set;
        }
        
        [DispId(109)]
        FillPattern Pattern {
            [DispId(109)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(109)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        [DispId(110)]
        ShapeStyle Style {
            [DispId(110)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(110)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Transparency and Weight are single-precision floats. This interface checks no range, so
        /// what happens on out-of-range input depends on the COM object.
        /// </summary>
        [DispId(111)]
        float Transparency {
            [DispId(111)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: In()]
            [DispId(111)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// Visible and InsetPen are typed as IFlagValue rather than bool, so callers assign values
        /// of that type, not true or false.
        /// </summary>
        [DispId(112)]
        IFlagValue Visible {
            [DispId(112)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(112)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        [DispId(113)]
        float Weight {
            [DispId(113)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(113)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        [DispId(114)]
        IFlagValue InsetPen {
            [DispId(114)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(114)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
    }
}
