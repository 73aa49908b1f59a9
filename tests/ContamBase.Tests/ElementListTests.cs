/*
 * Covers two collections: a sorted list keyed by name whose Add and Remove return false on
 * success, and an icon list whose numbers keep counting after deletions.
 */
using ContamBase.nsElements;
using ContamBase.nsIcons;
using Xunit;

public class ElementListTests
{
    [Fact]
    public void SortedElementListKeepsValuesOrderedAndFindsThemByKey()
    {
        var list = new SortedElementList<string, string>();
        Assert.False(list.Add("k2", "b"));
        Assert.False(list.Add("k1", "a"));
        // A second key for the value a is refused, so Values holds two entries in value order, and
        // GetByNumber counts from 1 in that order.
        Assert.True(list.Add("k3", "a"));
        Assert.Equal(new[] { "a", "b" }, list.Values);
        Assert.Equal("b", list["k2"]);
        Assert.Equal("a", list.GetByNumber(1));
        Assert.True(list.Remove("k3"));
        Assert.False(list.Remove("k1"));
        Assert.Null(list["k1"]);
    }

    [Fact]
    public void IconListNumbersAreNeverReused()
    {
        var icons = new IconList<string>();
        icons.Add("z1");
        icons.Add("z2");
        // Deleting z1 empties slot 1, yet z3 still gets number 3 and slot 1 reads null.
        Assert.False(icons.DeleteItem("z1"));
        Assert.Equal(3, icons.Add("z3"));
        Assert.Equal(3, icons.GetItemNumber("z3"));
        Assert.Null(icons[1]);
    }
}
