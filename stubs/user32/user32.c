/*
 * Stand-in for Windows' user32.dll on X11, for running the palette under Mono.
 * It is not user32: it holds only the calls Form1 makes, and does their work on the X display.
 * Build: gcc -shared -fPIC -o libuser32.dll.so user32.c -lX11 -lXtst
 * Mono looks for Lib "user32.dll" as libuser32.dll.so.
 */
#include <X11/Xlib.h>
#include <X11/keysym.h>
#include <X11/extensions/XTest.h>
#include <stdint.h>
#include <stdio.h>
#include <time.h>

#define KEYEVENTF_KEYUP 2
#define DELAY_MS 150

static Display *display; /* the focus calls' connection, shared by the threads that call them */

static Display *caller_display(void)
{
    if (!display)
        display = XOpenDisplay(NULL);
    return display;
}

/* The window that holds the X input focus. */
intptr_t GetForegroundWindow(void)
{
    Window focus = 0;
    int revert;
    if (caller_display())
        XGetInputFocus(display, &focus, &revert);
    return (intptr_t)focus;
}

/* Gives the window the X input focus. */
int SetForegroundWindow(intptr_t hwnd)
{
    if (!caller_display() || !hwnd)
        return 0;
    XSetInputFocus(display, (Window)hwnd, RevertToParent, CurrentTime);
    XFlush(display);
    return 1;
}

/* X has no per-thread input queues: every window answers the same thread, and attaching succeeds. */
int GetWindowThreadProcessId(intptr_t hwnd, int *process_id)
{
    if (process_id)
        *process_id = 0;
    return 1;
}

int AttachThreadInput(int attach, int attach_to, int do_attach)
{
    return 1;
}

/* Keys go out on a connection of their own, and the X server holds each one back (XTest's delay)
   until DELAY_MS after its call, in order, so that the caller's own X requests (its clipboard work)
   are done first. */
static Display *keys;
static long long held_until; /* when the server sends the last key asked for, in ms */

static long long now_ms(void)
{
    struct timespec t;
    clock_gettime(CLOCK_MONOTONIC, &t);
    return t.tv_sec * 1000LL + t.tv_nsec / 1000000;
}

void keybd_event(unsigned char vk, unsigned char scan, unsigned int flags, uintptr_t extra)
{
    KeySym sym;
    if (vk == 0x11)
        sym = XK_Control_L;
    else if (vk >= 'A' && vk <= 'Z')
        sym = XK_a + (vk - 'A');
    else
        return;
    if (!keys)
        keys = XOpenDisplay(NULL);
    KeyCode code = keys ? XKeysymToKeycode(keys, sym) : 0;
    long long now = now_ms(), start = held_until > now ? held_until : now;
    long long delay = now + DELAY_MS > start ? now + DELAY_MS - start : 0;
    if (!code || !XTestFakeKeyEvent(keys, code, !(flags & KEYEVENTF_KEYUP), delay)) {
        fprintf(stderr, "user32 stand-in: no key sent (no X display, no XTest, or no key for it)\n");
        return;
    }
    held_until = start + delay;
    XFlush(keys);
}
