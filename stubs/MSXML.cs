// Stand-in for the MSXML type library, which can't be had here: only the DOM node type that the
// Help Service access control entry and list take and return. Nothing calls its members.
namespace MSXML
{
    public interface IXMLDOMNode
    {
    }
}
