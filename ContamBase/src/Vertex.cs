using System;

namespace ContamBase
{
    /// <summary>
    /// A point, or a vector, in space.
    /// </summary>
    public class Vertex
    {
        public float x, y, z;

        public float ComputeVectorLength()
        {
            return (float)Math.Sqrt(x * x + y * y + z * z);
        }

        public float ComputeDotProduct(Vertex Other)
        {
            return x * Other.x + y * Other.y + z * Other.z;
        }
    }
}
