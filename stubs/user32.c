/* STAND-IN for the Windows user32 call Battery Reader declares: GetKeyState, for the Ctrl key
 * (VK_CONTROL, 17), read from the X server's keyboard state so that Ctrl+click works under X and
 * Xvfb. Built as libuser32.so beside the program. libX11 is loaded when first needed. */
#include <dlfcn.h>
#include <stddef.h>

typedef void *(*open_display_fn)(const char *);
typedef int (*query_keymap_fn)(void *, char[32]);
typedef unsigned long (*string_to_keysym_fn)(const char *);
typedef unsigned char (*keysym_to_keycode_fn)(void *, unsigned long);

static void *display;
static query_keymap_fn query_keymap;
static unsigned char control_keys[2];

static int connect_x(void)
{
    void *x11;
    open_display_fn open_display;
    string_to_keysym_fn string_to_keysym;
    keysym_to_keycode_fn keysym_to_keycode;
    if (display)
        return 1;
    if (!(x11 = dlopen("libX11.so.6", RTLD_LAZY)))
        return 0;
    open_display = (open_display_fn)dlsym(x11, "XOpenDisplay");
    query_keymap = (query_keymap_fn)dlsym(x11, "XQueryKeymap");
    string_to_keysym = (string_to_keysym_fn)dlsym(x11, "XStringToKeysym");
    keysym_to_keycode = (keysym_to_keycode_fn)dlsym(x11, "XKeysymToKeycode");
    if (!open_display || !query_keymap || !string_to_keysym || !keysym_to_keycode || !(display = open_display(NULL)))
        return 0;
    control_keys[0] = keysym_to_keycode(display, string_to_keysym("Control_L"));
    control_keys[1] = keysym_to_keycode(display, string_to_keysym("Control_R"));
    return 1;
}

/* The high bit (a negative short) while the key is down, else 0. */
short GetKeyState(int virtual_key)
{
    char keys[32];
    int i;
    if (virtual_key != 17 || !connect_x())
        return 0;
    query_keymap(display, keys);
    for (i = 0; i < 2; i++)
        if (control_keys[i] && (keys[control_keys[i] / 8] & (1 << (control_keys[i] % 8))))
            return (short)0x8000;
    return 0;
}
