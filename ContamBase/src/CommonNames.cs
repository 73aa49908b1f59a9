/*
 * Link and node kinds, each with explicit numbers starting at zero.
 */
namespace ContamBase
{
    public enum linkType { path = 0, duct = 1, term = 2, leak = 3 }

    public enum nodeType { zone = 0, jctn = 1, term = 2 }
}
