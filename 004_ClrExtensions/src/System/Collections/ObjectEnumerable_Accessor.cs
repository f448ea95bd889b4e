/*
 * Exposes a ClrExtensions sequence type to tests through reflection, so a wrapped instance can be
 * enumerated with foreach as an IEnumerable<object>. Both enumerator calls are forwarded by name
 * to the wrapped target. The returned enumerators are passed back as they are, and the target's
 * private m_Source field can be read and written directly.
 */
namespace ClrExtensions.System.Collections
{
    using global::System;
    using global::System.Data;
    using global::System.Reflection;
    using Microsoft.VisualStudio.TestTools.UnitTesting;
    
    [ShadowingAttribute("ClrExtensions.System.Collections.ObjectEnumerable")]
    public class ObjectEnumerable_Accessor : BaseShadow, global::System.Collections.Generic.IEnumerable<object>, global::System.Collections.IEnumerable
    {
        
        protected static PrivateType m_privateType;
        
        static ObjectEnumerable_Accessor()
        {
            string assemblyFullName = "ClrExtensions, Version=1.2.3201.341, Culture=neutral, PublicKeyToken=null";
            // The type is not generic, so its full name is given directly instead of being derived
            // from the accessor's type.
            m_privateType = new PrivateType(assemblyFullName, "ClrExtensions.System.Collections.ObjectEnumerable");
        }
        
        public ObjectEnumerable_Accessor(PrivateObject target) : 
                base(target)
        {
        }
        
        public static PrivateType ShadowedType
        {
            get
            {
                return m_privateType;
            }
        }
        
        public static ObjectEnumerable_Accessor AttachShadow(object target)
        {
            return new ObjectEnumerable_Accessor(new PrivateObject(target, m_privateType));
        }
        
        [ShadowingAttribute("GetEnumerator@0")]
        public global::System.Collections.Generic.IEnumerator<object> GetEnumerator()
        {
            Type[] argumentTypes = new Type[0];
            object[] arguments = new object[0];
            // The enumerator comes straight from the target, cast to IEnumerator<object>, and is
            // not wrapped in an accessor.
            return ((global::System.Collections.Generic.IEnumerator<object>)(m_privateObject.Invoke("GetEnumerator", argumentTypes, arguments)));
        }
        
        [ShadowingAttribute("IEnumerable_GetEnumerator@0")]
        public global::System.Collections.IEnumerator IEnumerable_GetEnumerator()
        {
            Type[] argumentTypes = new Type[0];
            object[] arguments = new object[0];
            return ((global::System.Collections.IEnumerator)(m_privateObject.Invoke("IEnumerable_GetEnumerator", argumentTypes, arguments)));
        }
        
        /// <summary>
        /// Non-generic enumeration of this accessor lands here and is routed to the target's
        /// IEnumerable_GetEnumerator, not to its generic GetEnumerator.
        /// </summary>
        global::System.Collections.IEnumerator global::System.Collections.IEnumerable.GetEnumerator()
        {
            return this.IEnumerable_GetEnumerator();
        }
        
        [ShadowingAttribute("m_Source")]
        public global::System.Collections.IEnumerable m_Source
        {
            get
            {
                return ((global::System.Collections.IEnumerable)(m_privateObject.GetField("m_Source")));
            }
            set
            {
                m_privateObject.SetField("m_Source", value);
            }
        }
    }
}
