namespace ClrExtensions.Security.OAuth
{
    using Microsoft.VisualStudio.TestTools.UnitTesting;


    /// <summary>Shadow class for <see cref="global::ClrExtensions.Security.OAuth.SignatureTypes" />.</summary>
    [ShadowingAttribute(@"ClrExtensions.Security.OAuth.SignatureTypes")]
    public class SignatureTypes_Accessor : BaseShadow
    {
        protected static PrivateType m_privateType;


        /// <summary>
        /// If the type cannot be resolved here, every use of this class throws
        /// TypeInitializationException.
        /// </summary>
        static SignatureTypes_Accessor()
        {
            m_privateType = new PrivateType(@"ClrExtensions, Version=1.3.3214.3674, Culture=neutral, PublicKeyToken=null", @"ClrExtensions.Security.OAuth.SignatureTypes");
        }

        /// <summary>Initializes an accessor with the given private object.</summary>
        /// <param name="target">The private object that the accessor references.</param>
        public SignatureTypes_Accessor(PrivateObject target) : base(target) { }

        /// <summary>Initializes an accessor for the private type.</summary>
        public SignatureTypes_Accessor() : base(new PrivateObject(m_privateType.ReferencedType, ((object[])(null)))) { }

        public static PrivateType ShadowedType { get { return m_privateType; } }
        /// <summary>Attaches a shadow object for the private type to a given target object.</summary>
        /// <param name="target">The object the accessor will reference.</param>
        /// <returns>An accessor for the attached private type.</returns>
        public static SignatureTypes_Accessor AttachShadow(object target)
        {
            return new SignatureTypes_Accessor(new PrivateObject(target, m_privateType));
        }

        [ShadowingAttribute(@"value__")]
        public int value__
        {
            get
            {
                // value__ is the compiler-generated field holding an enum's underlying number, and
                // the unboxing cast succeeds only because that number is stored as int.
                return (int)m_privateObject.GetField(@"value__");
            }
            set
            {
                // The enum is a value type held here boxed, so this write changes only that boxed
                // copy, never a variable the value came from.
                m_privateObject.SetField(@"value__", value);
            }
        }

        /// <summary>
        /// Each value is read by field name at call time, so renaming a member in the library
        /// breaks only its accessor.
        /// </summary>
        [ShadowingAttribute(@"HMACSHA1")]
        public static global::ClrExtensions.Security.OAuth.SignatureTypes HMACSHA1 { get { return (global::ClrExtensions.Security.OAuth.SignatureTypes)(global::ClrExtensions.Security.OAuth.SignatureTypes)((object)m_privateType.GetStaticField(@"HMACSHA1")); } }
        [ShadowingAttribute(@"PLAINTEXT")]
        public static global::ClrExtensions.Security.OAuth.SignatureTypes PLAINTEXT { get { return (global::ClrExtensions.Security.OAuth.SignatureTypes)(global::ClrExtensions.Security.OAuth.SignatureTypes)((object)m_privateType.GetStaticField(@"PLAINTEXT")); } }
        [ShadowingAttribute(@"RSASHA1")]
        public static global::ClrExtensions.Security.OAuth.SignatureTypes RSASHA1 { get { return (global::ClrExtensions.Security.OAuth.SignatureTypes)(global::ClrExtensions.Security.OAuth.SignatureTypes)((object)m_privateType.GetStaticField(@"RSASHA1")); } }
    }
}
