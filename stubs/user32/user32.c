/*
 * Stand-in for Windows' user32.dll on X11, for running the palette under Mono.
 * It is not user32: it holds only the calls Form1 makes, and does their work on the X display.
 * Build: gcc -shared -fPIC -o libuser32.dll.so user32.c -lX11 -lXtst -lpthread
 * Mono looks for Lib "user32.dll" as libuser32.dll.so.
 */
#include <X11/Xlib.h>
#include <X11/keysym.h>
#include <X11/extensions/XTest.h>
#include <pthread.h>
#include <stdint.h>
#include <stdlib.h>
#include <time.h>

#define KEYEVENTF_KEYUP 2
#define DELAY_MS 150

static Display *display; /* the caller's thread */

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

/* Keys wait in a queue and are sent in order by a thread with its own connection, DELAY_MS after
   each call, so that the caller's own X requests (its clipboard work) go out first. */
struct key {
    KeySym sym;
    int press;
    struct timespec due;
    struct key *next;
};

static struct key *first, *last;
static pthread_mutex_t lock = PTHREAD_MUTEX_INITIALIZER;
static pthread_cond_t queued = PTHREAD_COND_INITIALIZER;
static int started;

static void *send_keys(void *unused)
{
    Display *own = XOpenDisplay(NULL);
    for (;;) {
        pthread_mutex_lock(&lock);
        while (!first)
            pthread_cond_wait(&queued, &lock);
        struct key *k = first;
        first = k->next;
        if (!first)
            last = NULL;
        pthread_mutex_unlock(&lock);
        clock_nanosleep(CLOCK_MONOTONIC, TIMER_ABSTIME, &k->due, NULL);
        KeyCode code = own ? XKeysymToKeycode(own, k->sym) : 0;
        if (code) {
            XTestFakeKeyEvent(own, code, k->press, CurrentTime);
            XFlush(own);
        }
        free(k);
    }
    return NULL;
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
    struct key *k = malloc(sizeof *k);
    k->sym = sym;
    k->press = !(flags & KEYEVENTF_KEYUP);
    k->next = NULL;
    clock_gettime(CLOCK_MONOTONIC, &k->due);
    k->due.tv_nsec += DELAY_MS * 1000000L;
    if (k->due.tv_nsec >= 1000000000L) {
        k->due.tv_sec++;
        k->due.tv_nsec -= 1000000000L;
    }
    pthread_mutex_lock(&lock);
    if (!started) {
        pthread_t thread;
        started = pthread_create(&thread, NULL, send_keys, NULL) == 0;
    }
    if (last)
        last->next = k;
    else
        first = k;
    last = k;
    pthread_cond_signal(&queued);
    pthread_mutex_unlock(&lock);
}
