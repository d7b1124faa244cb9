namespace Interop.DiagramNodes
{
    using epaKWOz9GuZXC0xm5Y3;
    using Word.SmartArt;
    using System;
    using System.Runtime.InteropServices;
    using tUEHqasCjpqngSmDbH5;
    using w0ggrPsiRnWgPlwrKrX;

    /// <summary>
    /// Represents a node in an organization chart.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FHidden), Guid("000C0370-0000-0000-C000-000000000046"), ComImport, ComVisible(true)]
    public interface IDiagramNode : IOfficeObject
    {
        /// <summary>
        /// Gets an object that represents the application of a specified object.
        /// </summary>
        [DispId(0x60020000)]
        object Application
        {
            // The application comes back as an IDispatch-typed object, so callers must cast or use
            // late binding to reach its members.
            [return: MarshalAs(UnmanagedType.IDispatch)]
            [DispId(0x60020000)]
            get;
        }

        /// <summary>
        /// Gets a value that represents the application in which the specified object was created.
        /// </summary>
        [DispId(0x60020001)]
        int Creator
        {
            // Creator is a raw int here, not an enum, so any comparison must be made against the
            // numeric code.
            [DispId(0x60020001)]
            get;
        }

        /// <summary>
        /// Adds a child node or assistant node to an organization chart node object.
        /// </summary>
        /// <returns> Return type for method: IDiagramNode
        /// </returns>
        [DispId(10)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IDiagramNode AddNode([In] w0ggrPsiRnWgPlwrKrX.NodePosition pos = (w0ggrPsiRnWgPlwrKrX.NodePosition)2, [In] aZgpgMkPi07MEj2MRHoI.XmlNodeType nodeType = aZgpgMkPi07MEj2MRHoI.XmlNodeType.Element);

        /// <summary>
        /// Deletes an organization chart node object.
        /// </summary>
        [DispId(11)]
        void Delete();

        /// <summary>
        /// Moves an organization chart node object to a specified location in an organization chart.
        /// </summary>
        [DispId(12)]
        void MoveNode([In, MarshalAs(UnmanagedType.Interface)] IDiagramNode pTargetNode, [In] w0ggrPsiRnWgPlwrKrX.NodePosition pos);

        /// <summary>
        /// Replaces the specified organization chart node object with another node.
        /// </summary>
        [DispId(13)]
        void ReplaceNode([In, MarshalAs(UnmanagedType.Interface)] IDiagramNode pTargetNode);

        /// <summary>
        /// Swaps the specified organization chart node object with another node, including the child node and assistant node for each node.
        /// </summary>
        [DispId(14)]
        void SwapNode([In, MarshalAs(UnmanagedType.Interface)] IDiagramNode pTargetNode, [In] bool swapChildren = true);

        /// <summary>
        /// Creates a copy of the target organization chart node and all the child and assistant nodes under it.
        /// </summary>
        /// <returns> Return type for method: IDiagramNode
        /// </returns>
        [DispId(15)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IDiagramNode CloneNode([In] bool copyChildren, [In, MarshalAs(UnmanagedType.Interface)] IDiagramNode pTargetNode, [In] w0ggrPsiRnWgPlwrKrX.NodePosition pos = (w0ggrPsiRnWgPlwrKrX.NodePosition)2);

        /// <summary>
        /// Transfers child nodes from one organization chart node to another and removes the node at the upper-level.
        /// </summary>
        [DispId(0x10)]
        void TransferChildren([In, MarshalAs(UnmanagedType.Interface)] IDiagramNode pReceivingNode);

        /// <summary>
        /// Selects the next node in the organization chart.
        /// </summary>
        /// <returns> Return type for method: IDiagramNode</returns>
        [DispId(0x11)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IDiagramNode NextNode();

        /// <summary>
        /// Selects the previous node in the organization chart.
        /// </summary>
        /// <returns> Return type for method: IDiagramNode</returns>
        [DispId(0x12)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IDiagramNode PrevNode();

        /// <summary>
        /// Gets an object that represents the parent object for a specified object.
        /// </summary>
        [DispId(100)]
        object Parent
        {
            // Parent is also IDispatch-typed, and this interface does not fix its concrete type.
            [return: MarshalAs(UnmanagedType.IDispatch)]
            [DispId(100)]
            get;
        }

        /// <summary>
        /// Gets the child nodes for a specified organization chart node.
        /// </summary>
        [DispId(0x65)]
        epaKWOz9GuZXC0xm5Y3.INodeChildren Children
        {
            // Children, Shape, Root, Diagram and TextShape declare only a getter, so assigning to
            // them does not compile.
            [DispId(0x65)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Gets a value that represents the shape that an organization chart node object is anchored to.
        /// </summary>
        [DispId(0x66)]
        global::DrawingShapes.IShape Shape
        {
            // Shape and TextShape both return IShape but under different DispIds, 0x66 and 0x6a.
            // Swapping the DispIds would change which shape a late-bound caller receives.
            [DispId(0x66)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Gets the root of the organization chart node object.
        /// </summary>
        [DispId(0x67)]
        IDiagramNode Root
        {
            // Root is typed as IDiagramNode, so it can be passed straight back as the target of
            // MoveNode, SwapNode or CloneNode.
            [DispId(0x67)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Gets the diagram node for an organization chart node object.
        /// </summary>
        [DispId(0x68)]
        Word.SmartArt.ISmartArtShape Diagram
        {
            // Diagram is typed to the SmartArt shape interface from Word.SmartArt, not to a
            // diagram node.
            [return: MarshalAs(UnmanagedType.Interface)]
            [DispId(0x68)]
            get;
        }

        /// <summary>
        /// Gets a value that represents the layout type of an organization chart node.
        /// </summary>
        [DispId(0x69)]
        tUEHqasCjpqngSmDbH5.ILayout Layout
        {
            // Layout is the only writable property on the node. Every other member here is either
            // read-only or a method.
            [DispId(0x69)]
            get;
            // [param: In] marks the new layout as passed only into the host, and nothing is
            // marshaled back to the caller. The setter shares DispId 0x69 with the getter, making
            // them the put and get halves of one property.
            [param: In]
            [DispId(0x69)]
            set;
        }

        /// <summary>
        /// Gets the text shape of an organization chart node object.
        /// </summary>
        [DispId(0x6a)]
        global::DrawingShapes.IShape TextShape
        {
            [DispId(0x6a)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
    }
}
