// Stand-in for NUnit 2's Assertion class, which no served NUnit holds: the three members the tests call, each handed on to NUnit's Assert.
namespace NUnit.Framework
{
    public class Assertion
    {
        public static void Assert(bool condition)
        {
            NUnit.Framework.Assert.IsTrue(condition);
        }

        public static void AssertEquals(object expected, object actual)
        {
            NUnit.Framework.Assert.AreEqual(expected, actual);
        }

        public static void AssertNotNull(object anObject)
        {
            NUnit.Framework.Assert.IsNotNull(anObject);
        }
    }
}
