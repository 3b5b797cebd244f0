/*
 * Stand-in for SMKBABEL_HOSTDRIVER.dll, the native host driver of the simulator's control module,
 * a device that can't be had here. It exports only the entry points the tool calls.
 *
 * Inputs: the text file named by SMKBABEL_INPUTS, one channel a line as "NAME value", read afresh
 * at every read; a name the file does not hold reads 0.
 * Outputs: every call that sends something to the module appends a line, its entry point's name
 * and its arguments, to the file named by SMKBABEL_OUTPUTS (standard error when that is unset).
 *
 * Build: gcc -shared -fPIC -o stubs/libSMKBABEL_HOSTDRIVER.so stubs/SMKBABEL_HOSTDRIVER.c
 */
#include <stdarg.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

static FILE *open_inputs(void)
{
    const char *path = getenv("SMKBABEL_INPUTS");
    return path ? fopen(path, "r") : NULL;
}

static float read_input(const char *name)
{
    char line[512], key[256];
    float value, found = 0;
    FILE *f = open_inputs();
    if (!f)
        return 0;
    while (fgets(line, sizeof line, f))
        if (sscanf(line, "%255s %f", key, &value) == 2 && strcmp(key, name) == 0)
            found = value;
    fclose(f);
    return found;
}

static int record(const char *format, ...)
{
    const char *path = getenv("SMKBABEL_OUTPUTS");
    FILE *f = path ? fopen(path, "a") : NULL;
    FILE *out = f ? f : stderr;
    va_list args;
    va_start(args, format);
    vfprintf(out, format, args);
    va_end(args);
    fputc('\n', out);
    if (f)
        fclose(f);
    return 1;
}

int start_JALTALORBabel(void)
{
    FILE *f = open_inputs();
    if (!f)
        return -1;
    fclose(f);
    return 1;
}

float getValue_JALTALORBabel(const char *name) { return read_input(name); }
float getAIValueForCalibration_JALTALORBabel(const char *name) { return read_input(name); }

int setValue_JALTALORBabel(const char *name, float value)
{
    return record("setValue_JALTALORBabel %s %g", name, value);
}

int setCalibration_JALTALORBabel(const char *name, float a, float b)
{
    return record("setCalibration_JALTALORBabel %s %g %g", name, a, b);
}

int FFB_setActive(int i) { return record("FFB_setActive %d", i); }
int FFB_setLock(int i) { return record("FFB_setLock %d", i); }
int FFB_setVehicleStarted(int i) { return record("FFB_setVehicleStarted %d", i); }

int FFB_updateWheelParameters(float left_airpressure, float right_airpressure, float type)
{
    return record("FFB_updateWheelParameters %g %g %g", left_airpressure, right_airpressure, type);
}

int FFB_updateRoadParameters(float friction, float rugosity)
{
    return record("FFB_updateRoadParameters %g %g", friction, rugosity);
}

int FFB_updateDynamicParameters(float speed, float left_lateralforce, float left_shock,
                                float right_lateralforce, float right_shock)
{
    return record("FFB_updateDynamicParameters %g %g %g %g %g", speed, left_lateralforce, left_shock,
                  right_lateralforce, right_shock);
}
