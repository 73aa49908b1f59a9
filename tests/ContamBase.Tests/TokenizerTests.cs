/*
 * Checks clsBribemexReader by giving it ASCII text through TestFiles.Reader and reading the text
 * back as words, rest-of-line strings, whole lines and typed numbers. Within each test the reads
 * run in the order the text is consumed, so each assertion depends on where the one before it left
 * the reader.
 */
using System;
using ContamBase;
using Xunit;

public class TokenizerTests
{
    [Fact]
    public void ReadsWordsLinesAndNumbersFromContamText()
    {
        // The second line ends in a bare newline and the fourth uses a comma as well as spaces to
        // separate numbers.
        var r = TestFiles.Reader("WeatherFile ContamW 2.0 ! comment\r\nfirst line text\n! skipped\n2.5e1,  -7 12\n3 *\n");
        Assert.Equal("WeatherFile", r.ReadString(clsBribemexReader.ReadTypes.nextword));
        // restofthisline keeps the "! comment" text, so a trailing comment is not stripped from
        // this kind of read.
        Assert.Equal("ContamW 2.0 ! comment", r.ReadString(clsBribemexReader.ReadTypes.restofthisline));
        Assert.Equal("first line text", r.ReadString(clsBribemexReader.ReadTypes.allofnextline));
        // The "! skipped" line is passed over, so "2.5e1" is the next word and is parsed as 25.
        Assert.Equal(25.0, r.ReadDouble(clsBribemexReader.ReadTypes.nextword, "value", ""));
        Assert.Equal(-7, r.ReadInteger(clsBribemexReader.ReadTypes.nextword, "count", ""));
        Assert.Equal(12f, r.ReadSingle(clsBribemexReader.ReadTypes.nextword, "x", ""));
        // firstwordnextline moves past the unread part of the line to "3", and ReadBoolean gives
        // true for it.
        Assert.True(r.ReadBoolean(clsBribemexReader.ReadTypes.firstwordnextline));
        // When endOfFileStar is false, a star reads as an ordinary word.
        Assert.Equal("*", r.ReadString(clsBribemexReader.ReadTypes.nextword));
    }

    [Fact]
    public void StarEndsInputAndSkipSectionStopsAfterEndLines()
    {
        var r = TestFiles.Reader("1 * 2\n");
        var star = TestFiles.Reader("a\n-999\nb\n-999\nlast\n");
        Assert.Equal(1, r.ReadShort(clsBribemexReader.ReadTypes.nextword, "n", ""));
        // Each count in SkipSection stands for one -999 line, so 2 passes both sections and stops
        // before "last".
        star.SkipSection(2);
        Assert.Equal("last", star.ReadLine());
        // When endOfFileStar is true, a star read as a word gives null instead of text.
        Assert.Null(TestFiles.Reader("* 2", true).ReadString(clsBribemexReader.ReadTypes.nextword));
    }

    [Fact]
    public void NonBlankReadsTheRestOfALineOrTheNextLineWhole()
    {
        var r = TestFiles.Reader("CONATMLink Configfile 1.0\nC:\\My Data\\epa.mdb\n\nD:\\css.mdb\n");
        // With no read type, ReadString returns the first word only.
        Assert.Equal("CONATMLink", r.ReadString());
        Assert.Equal("Configfile 1.0", r.ReadString(clsBribemexReader.ReadTypes.NonBlank));
        // Once the current line is used up, NonBlank reads the whole next line and keeps its inner
        // space.
        Assert.Equal("C:\\My Data\\epa.mdb", r.ReadString(clsBribemexReader.ReadTypes.NonBlank));
        // An empty line gives an empty string and is not skipped.
        Assert.Equal("", r.ReadString(clsBribemexReader.ReadTypes.NonBlank));
        Assert.Equal("D:\\css.mdb", r.ReadString(clsBribemexReader.ReadTypes.NonBlank));
    }

    [Fact]
    public void BadNumberThrowsNamingTheField()
    {
        var r = TestFiles.Reader("abc");
        var e = Assert.Throws<Exception>(() => r.ReadDouble(clsBribemexReader.ReadTypes.nextword, "density", "species X"));
        // The message names the field, its context and the bad text in brackets.
        Assert.Contains("density of species X but [abc]", e.Message);
    }
}
