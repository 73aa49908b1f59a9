using System;
using System.Collections.Generic;

namespace ContamBase.nsView
{
    /// <summary>
    /// Hands out the views the view models show. The view model adds the ids it uses, the
    /// window then sets the type of view each id stands for, and every GetView makes a new one.
    /// </summary>
    public class ViewService
    {
        private readonly Dictionary<string, Type> views = new Dictionary<string, Type>();

        public void AddKey(string Id)
        {
            views.Add(Id, null);
        }

        public IEnumerable<string> GetKeys()
        {
            return views.Keys;
        }

        public void SetViewObject(string Id, Type ViewType)
        {
            views[Id] = ViewType;
        }

        public object GetView(string Id)
        {
            return Activator.CreateInstance(views[Id]);
        }
    }
}
