/*
 * Lets tests drive a ClrExtensions enumerator type through reflection. MoveNext, Reset and both
 * Dispose overloads are forwarded by name to a wrapped target instance. The private m_Source and
 * m_Disposed fields are exposed as properties for reading and writing. A test can wrap an existing
 * enumerator with AttachShadow, step it with MoveNext, and then inspect m_Disposed after calling
 * Dispose.
 */
namespace ClrExtensions.System.Collections
{
    using global::System;
    using global::System.Data;
    using global::System.Reflection;
    using Microsoft.VisualStudio.TestTools.UnitTesting;
    
    [ShadowingAttribute("ClrExtensions.System.Collections.ObjectEnumerator")]
    public class ObjectEnumerator_Accessor : BaseShadow, global::System.Collections.Generic.IEnumerator<object>, global::System.IDisposable, global::System.Collections.IEnumerator
    {
        
        protected static PrivateType m_privateType;
        
        static ObjectEnumerator_Accessor()
        {
            string assemblyFullName = "ClrExtensions, Version=1.2.3201.341, Culture=neutral, PublicKeyToken=null";
            // The type is not generic, so its full name is given directly instead of being derived
            // from the accessor's type.
            m_privateType = new PrivateType(assemblyFullName, "ClrExtensions.System.Collections.ObjectEnumerator");
        }
        
        public ObjectEnumerator_Accessor(PrivateObject target) : 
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
        
        public static ObjectEnumerator_Accessor AttachShadow(object target)
        {
            return new ObjectEnumerator_Accessor(new PrivateObject(target, m_privateType));
        }
        
        [ShadowingAttribute("MoveNext@0")]
        public bool MoveNext()
        {
            Type[] argumentTypes = new Type[0];
            object[] arguments = new object[0];
            return ((bool)(m_privateObject.Invoke("MoveNext", argumentTypes, arguments)));
        }
        
        [ShadowingAttribute("Reset@0")]
        public void Reset()
        {
            Type[] argumentTypes = new Type[0];
            object[] arguments = new object[0];
            m_privateObject.Invoke("Reset", argumentTypes, arguments);
        }
        
        [ShadowingAttribute("Dispose@1")]
        public virtual void Dispose(bool disposing)
        {
            Type[] argumentTypes = new Type[1];
            object[] arguments = new object[1];
            // The single parameter type is fixed as bool, which selects the one-argument Dispose
            // rather than the parameterless overload below.
            argumentTypes[0] = typeof(bool);
            arguments[0] = ((object)(disposing));
            m_privateObject.Invoke("Dispose", argumentTypes, arguments);
        }
        
        [ShadowingAttribute("Dispose@0")]
        public void Dispose()
        {
            Type[] argumentTypes = new Type[0];
            Object[] arguments = new Object[0];
            m_privateObject.Invoke("Dispose", argumentTypes, arguments);
        }
        
        [ShadowingAttribute("m_Source")]
        public global::System.Collections.IEnumerator m_Source
        {
            get
            {
                return ((global::System.Collections.IEnumerator)(m_privateObject.GetField("m_Source")));
            }
            set
            {
                m_privateObject.SetField("m_Source", value);
            }
        }
        
        [ShadowingAttribute("m_Disposed")]
        public bool m_Disposed
        {
            get
            {
                return ((bool)(m_privateObject.GetField("m_Disposed")));
            }
            set
            {
                m_privateObject.SetField("m_Disposed", value);
            }
        }
    }
}
