// Stand-in for the sketchpad of the program that draws the building, which is not part of this
// tree. It holds the grid arrays of the current level and of the level below it, fills them from
// the icons drawn on a level, and does the least of the drawing operations the building check
// calls: walls from the wall icons, zones as the regions the walls enclose (-1 ambient outside
// the building, -3 a wall cell, 0 a region without a room icon, -2 one with several), and ducts
// followed to the junction at their end.
using System.Collections.Generic;
using ContamBase.nsControls;
using ContamBase.nsIcons;

namespace ContamBase
{
    /// <summary>
    /// The symbols of the sketchpad. 0 is an empty cell; the code ranges group the symbols.
    /// </summary>
    public enum SymbolNums
    {
        ROOM = 1, HALLWAY, ROOM_WIFILT, ROOM_OFFILT, ROOM_WIOFFILT, HALL_WIFILT, HALL_OFFILT, HALL_WIOFFILT,
        DOOR, DOOR_FILT, SUPPLY, RETURN, AHS, AMBIENT, NOTE, PERSON, SOURCE_SINK,
        WALL_CORNER, WALL_EW, WALL_NS, FLOOR_BOTH, FLOOR_DOWN, FLOOR_M, FLOOR_UP, DCEIL, DCEIL_DN, DCEIL_UP, BATTIN,
        g_2_n, g_2_e, g_2_s, g_2_w, termdn1, termdn2, termup,
        duct_ew, duct_ns, duct_we, duct_sn, dipp_dwn, dipp_ew, dipp_ns, dipp_sn, dipp_up, dipp_we, diamond,
        SUB1_I, SUB2_I, SUB3_I, SUB4_I, SUB5_I, SUB6_I, SUB7_I, SUB8_I, SUB9_I, SUB1_O, SUB9_O = SUB1_O + 8,
        SENSE_TMPD, SENSE_TEMP, SENSE_HUMD, SENSE_HUMD1, SENSE_FLOW, SENSE_FLOW1, SENSE_OBSD, SENSE_OBSD1,
        CTRL_OUT, CTRL_NODE, SUPER_N
    }

    /// <summary>
    /// What a symbol stands for: a junction, a path, a zone, a source/sink or a duct.
    /// </summary>
    [System.Flags]
    public enum Symbold { J_gen = 1, PA_gen = 2, Z_gen = 4, CS_gen = 8, D_gen = 16 }

    public class clsSketchArrays
    {
        private readonly clsProject prj;
        private readonly int rows, cols;
        private ILevel drawing;

        public bool doSumAvg;
        public ILevel CurrentLevel;
        /// <summary>
        /// The symbols of each cell, by layer, and the element numbers of their icons.
        /// </summary>
        public byte[,] Sketch, Ducts, Links, Walls, SLWalls, SLDucts, SBcolors;
        public int[,] Paths, Ctrls, Zones, SLPaths, SLZones;
        public Symbold[] Symbols = new Symbold[256];

        public clsSketchArrays(clsProject Project, int Rows, int Cols, bool SubnodeDrawing)
        {
            prj = Project;
            rows = Rows;
            cols = Cols;
            for (var s = SymbolNums.ROOM_WIFILT; s <= SymbolNums.AHS; s++) Symbols[(int)s] = Symbold.PA_gen;
            Symbols[(int)SymbolNums.ROOM] = Symbols[(int)SymbolNums.HALLWAY] = Symbold.Z_gen;
            Symbols[(int)SymbolNums.SOURCE_SINK] = Symbold.CS_gen;
            for (var s = SymbolNums.g_2_n; s <= SymbolNums.termup; s++) Symbols[(int)s] = Symbold.J_gen;
            for (var s = SymbolNums.duct_ew; s <= SymbolNums.diamond; s++) Symbols[(int)s] = Symbold.D_gen;
            sketch_clear(true);
            SLWalls = new byte[rows, cols];
            SLDucts = new byte[rows, cols];
            SLPaths = new int[rows, cols];
            SLZones = new int[rows, cols];
        }

        /// <summary>
        /// Makes the level current: its drawing and, below it, the drawing of the level below.
        /// </summary>
        public void level_set(ILevel Level)
        {
            CurrentLevel = Level;
            sketch_read(Level, false);
            var sketch = new byte[rows, cols];
            SLWalls = new byte[rows, cols];
            SLDucts = new byte[rows, cols];
            SLPaths = new int[rows, cols];
            SLZones = new int[rows, cols];
            if (Level.LevelBelow == null) return;
            Place(Level.LevelBelow, sketch, SLDucts, new byte[rows, cols], SLPaths, new int[rows, cols]);
            SetWalls(Level.LevelBelow, SLWalls);
            SetZones(sketch, SLWalls, SLPaths, SLZones);
        }

        /// <summary>
        /// Makes the level above current; false at the top level.
        /// </summary>
        public bool LevelUp()
        {
            if (CurrentLevel == null || CurrentLevel.LevelAbove == null) return false;
            level_set(CurrentLevel.LevelAbove);
            return true;
        }

        /// <summary>
        /// Reads the icons of a drawing into the arrays, and sets its walls and zones.
        /// </summary>
        public void sketch_read(ILevel Level, bool Plot)
        {
            sketch_clear(Plot);
            drawing = Level;
            Place(Level, Sketch, Ducts, Links, Paths, Ctrls);
            walls_set(Plot);
            zones_set(Plot, false);
        }

        public void sketch_clear(bool Plot)
        {
            Sketch = new byte[rows, cols];
            Ducts = new byte[rows, cols];
            Links = new byte[rows, cols];
            Walls = new byte[rows, cols];
            Paths = new int[rows, cols];
            Ctrls = new int[rows, cols];
            Zones = new int[rows, cols];
        }

        /// <summary>
        /// The icons of the level are its drawing, and they already hold what the check changed.
        /// </summary>
        public void sketch_save()
        {
        }

        public void walls_set(bool Plot)
        {
            Walls = new byte[rows, cols];
            if (drawing != null) SetWalls(drawing, Walls);
        }

        /// <summary>
        /// Sets the zone of every cell; true on error.
        /// </summary>
        public bool zones_set(bool Plot, bool Check)
        {
            SetZones(Sketch, Walls, Paths, Zones);
            return false;
        }

        /// <summary>
        /// Follows the segments of duct nr from a cell in one direction; returns the number of the
        /// junction at the end, or 0 when the duct ends without one.
        /// </summary>
        public int duct_follow(Junction.term_dir Direction, byte[,] DuctCells, int[,] PathCells, int row, int col, int nr)
        {
            int dr = Direction == Junction.term_dir.N ? -1 : Direction == Junction.term_dir.S ? 1 : 0;
            int dc = Direction == Junction.term_dir.W ? -1 : Direction == Junction.term_dir.E ? 1 : 0;
            for (int r = row + dr, c = col + dc; r >= 0 && r < rows && c >= 0 && c < cols; r += dr, c += dc)
            {
                Symbold kind = Symbols[DuctCells[r, c]];
                if ((kind & Symbold.J_gen) != 0) return PathCells[r, c];
                if ((kind & Symbold.D_gen) == 0 || PathCells[r, c] != nr) return 0;
            }
            return 0;
        }

        /// <summary>
        /// Makes control cnt_ndx the input of control path on side pside (0 first, 1 second);
        /// true on error, when that input comes from another control already.
        /// </summary>
        public bool act_ctrl(int path, int cnt_ndx, int pside)
        {
            baseControl p = prj.CtrlList[path], input = prj.CtrlList[cnt_ndx];
            if (pside == 0)
            {
                if (p.cInputNode1 != null && p.cInputNode1 != input) return true;
                p.cInputNode1 = input;
            }
            else
            {
                if (p.cInputNode2 != null && p.cInputNode2 != input) return true;
                p.cInputNode2 = input;
            }
            return false;
        }

        /// <summary>
        /// Puts each icon on its layer: ducts and junctions, control links, walls (set apart by
        /// SetWalls) or the sketch, with its element number.
        /// </summary>
        private void Place(ILevel Level, byte[,] sketch, byte[,] ducts, byte[,] links, int[,] paths, int[,] ctrls)
        {
            foreach (clsIcon icn in Level.Icons)
            {
                var s = (SymbolNums)icn.icon;
                if (s >= SymbolNums.g_2_n && s <= SymbolNums.diamond)
                {
                    ducts[icn.row, icn.col] = (byte)icn.icon;
                    paths[icn.row, icn.col] = icn.number;
                }
                else if (s >= SymbolNums.SUB1_I)
                {
                    links[icn.row, icn.col] = (byte)icn.icon;
                    ctrls[icn.row, icn.col] = icn.number;
                }
                else if (s <= SymbolNums.SOURCE_SINK && s != SymbolNums.AMBIENT)
                {
                    sketch[icn.row, icn.col] = (byte)icn.icon;
                    paths[icn.row, icn.col] = icn.number;
                }
            }
        }

        private static void SetWalls(ILevel Level, byte[,] walls)
        {
            foreach (clsIcon icn in Level.Icons)
                if (icn.icon >= (short)SymbolNums.WALL_CORNER && icn.icon <= (short)SymbolNums.WALL_NS)
                    walls[icn.row, icn.col] = (byte)icn.icon;
        }

        private void SetZones(byte[,] sketch, byte[,] walls, int[,] paths, int[,] zones)
        {
            const int open = int.MinValue;
            for (int r = 0; r < rows; r++)
                for (int c = 0; c < cols; c++)
                    zones[r, c] = walls[r, c] != 0 ? -3 : open;
            for (int r = 0; r < rows; r++)
                for (int c = 0; c < cols; c++)
                    if (zones[r, c] == open && (r == 0 || c == 0 || r == rows - 1 || c == cols - 1))
                        Region(r, c, zones, -1);
            for (int r = 0; r < rows; r++)
                for (int c = 0; c < cols; c++)
                    if (zones[r, c] == open)
                    {
                        List<int[]> cells = Region(r, c, zones, 0);
                        var numbers = new HashSet<int>();
                        foreach (int[] cell in cells)
                            if (sketch[cell[0], cell[1]] == (byte)SymbolNums.ROOM) numbers.Add(paths[cell[0], cell[1]]);
                        int zone = numbers.Count == 0 ? 0 : numbers.Count == 1 ? new List<int>(numbers)[0] : -2;
                        foreach (int[] cell in cells) zones[cell[0], cell[1]] = zone;
                    }
        }

        /// <summary>
        /// Gives the open cells connected to a cell the value, and returns them.
        /// </summary>
        private List<int[]> Region(int row, int col, int[,] zones, int value)
        {
            int open = zones[row, col];
            var cells = new List<int[]>();
            var todo = new Stack<int[]>();
            todo.Push(new[] { row, col });
            zones[row, col] = value;
            while (todo.Count > 0)
            {
                int[] cell = todo.Pop();
                cells.Add(cell);
                foreach (int[] d in new[] { new[] { -1, 0 }, new[] { 1, 0 }, new[] { 0, -1 }, new[] { 0, 1 } })
                {
                    int r = cell[0] + d[0], c = cell[1] + d[1];
                    if (r < 0 || c < 0 || r >= rows || c >= cols || zones[r, c] != open) continue;
                    zones[r, c] = value;
                    todo.Push(new[] { r, c });
                }
            }
            return cells;
        }
    }
}
