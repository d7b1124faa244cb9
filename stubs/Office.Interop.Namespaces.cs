// Minimal stand-in for Office's type-library declarations, which can't be had here: the types
// the interop files name under a namespace (most of them obfuscated), in that namespace, with only
// the members they use; the enum value given is Office's.
namespace aZgpgMkPi07MEj2MRHoI { public enum XmlNodeType { Element = 1 } }
namespace c0OpM98kve6mFxUIgNUT { public interface IComponentCollectionBase { } }
namespace DO1N16k2PdZ2d2BeMYUr { public enum ListSourceType { } }
namespace Document.Items { public interface INamedItem { } }
namespace dWOhDyk4vgOYMle5egJk { public interface PictureFormat { } }
namespace epaKWOz9GuZXC0xm5Y3 { public interface INodeChildren { } }
namespace G2JZHD8kIGfl2NmmlVBH { public interface IComponentEnumerable { } }
namespace MoJd6DhmpCyeMUtCZV9 { public interface ColorFormat { } }
namespace nXUsv2k4LHIwC9gF418U { public interface ShadowFormat { } }
namespace pZiTWPabDvl3imbkut0 { public interface ReflectionFormat { } }
namespace tUEHqasCjpqngSmDbH5 { public enum ILayout { } }
namespace UGTK1Pk79nPKrKN98tyo { public interface NePpMdk7A0swUiptRtg3 { } }
namespace w0ggrPsiRnWgPlwrKrX { public enum NodePosition { } }
namespace xf9pwPkNrKMxHgBClQm2 { public interface Document { } }
