using System;
using System.Windows.Input;

namespace ContamBase.nsHelper
{
    /// <summary>
    /// A key binding that leaves its key to the focused element when that element is of the
    /// Handler type, so that Enter on a focused button presses that button.
    /// </summary>
    public class KeyBinding : System.Windows.Input.KeyBinding
    {
        public Type Handler { get; set; }

        public override InputGesture Gesture
        {
            get { return base.Gesture; }
            set
            {
                KeyGesture key = value as KeyGesture;
                base.Gesture = key == null ? value : new HandlerGesture(this, key);
            }
        }

        private class HandlerGesture : KeyGesture
        {
            private readonly KeyBinding binding;

            public HandlerGesture(KeyBinding Binding, KeyGesture Gesture)
                : base(Gesture.Key, Gesture.Modifiers)
            {
                binding = Binding;
            }

            public override bool Matches(object targetElement, InputEventArgs inputEventArgs)
            {
                return base.Matches(targetElement, inputEventArgs)
                    && !(binding.Handler != null && binding.Handler.IsInstanceOfType(inputEventArgs.OriginalSource));
            }
        }
    }
}
