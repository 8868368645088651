/* Stand-in for SerialMotorBoxDll.dll, the motor box's Windows driver, and for the box behind it.
 * No serial port is opened: the box is simulated in memory. Each call writes one line with its
 * name and arguments to the file named by SERIALMOTORBOX_LOG, or to standard output when that is
 * unset. The box's inputs come from SERIALMOTORBOX_DIGITAL_INPUTS (0 when unset) and
 * SERIALMOTORBOX_KNOB_SWITCHES (255 when unset: the switches are active-low, so all off). */
#include <stdarg.h>
#include <stdio.h>
#include <stdlib.h>

#define GROUPS 6 /* the primary group (-1) and the auxiliary groups 1 to 5 */
#define AXES 3   /* 0 X, 1 Y, 2 Z */

/* The box keeps each group's axis positions; the settings it is sent are only logged. */
static int positions[GROUPS][AXES];

static void logCall(const char *format, ...)
{
    const char *path = getenv("SERIALMOTORBOX_LOG");
    FILE *out = path && *path ? fopen(path, "a") : stdout;
    va_list args;
    if (!out)
        return;
    va_start(args, format);
    vfprintf(out, format, args);
    va_end(args);
    fputc('\n', out);
    if (out == stdout)
        fflush(out);
    else
        fclose(out);
}

static int *group(short motorGroup)
{
    int index = motorGroup < 0 ? 0 : motorGroup;
    return positions[index < GROUPS ? index : GROUPS - 1];
}

static int axis(short motor)
{
    return motor >= 0 && motor < AXES ? motor : 0;
}

static short input(const char *name, short unset)
{
    const char *value = getenv(name);
    return value && *value ? (short)strtol(value, NULL, 0) : unset;
}

static void move(int *position, int steps, short mode)
{
    *position = mode == 0 ? steps : *position + steps;
}

int InitMotorBox(int serialPort, int baudRate, int dataBitCount, int stopBitCount, int parityMode)
{
    logCall("InitMotorBox(%d, %d, %d, %d, %d)", serialPort, baudRate, dataBitCount, stopBitCount, parityMode);
    return 0;
}

int SetMotorAcceleration(short motorGroup, short motor, int acceleration)
{
    logCall("SetMotorAcceleration(%d, %d, %d)", motorGroup, motor, acceleration);
    return 0;
}

int SetMotorSpeed(short motorGroup, short motor, int speed)
{
    logCall("SetMotorSpeed(%d, %d, %d)", motorGroup, motor, speed);
    return 0;
}

int SetMotorInitialPosition(short motorGroup, short motor, int position)
{
    group(motorGroup)[axis(motor)] = position;
    logCall("SetMotorInitialPosition(%d, %d, %d)", motorGroup, motor, position);
    return 0;
}

int SetMotorAccelerationAllAxes(short motorGroup, int x, int y, int z)
{
    logCall("SetMotorAccelerationAllAxes(%d, %d, %d, %d)", motorGroup, x, y, z);
    return 0;
}

int SetMotorSpeedAllAxes(short motorGroup, int x, int y, int z)
{
    logCall("SetMotorSpeedAllAxes(%d, %d, %d, %d)", motorGroup, x, y, z);
    return 0;
}

int SetMotorInitialPositionAllAxes(short motorGroup, int x, int y, int z)
{
    int *g = group(motorGroup);
    g[0] = x, g[1] = y, g[2] = z;
    logCall("SetMotorInitialPositionAllAxes(%d, %d, %d, %d)", motorGroup, x, y, z);
    return 0;
}

int MoveMotor(short motorGroup, short motor, int steps, short mode, short waitState)
{
    move(&group(motorGroup)[axis(motor)], steps, mode);
    logCall("MoveMotor(%d, %d, %d, %d, %d)", motorGroup, motor, steps, mode, waitState);
    return 0;
}

int MoveMotorAllAxes(short motorGroup, int x, int y, int z, short mode, short waitState)
{
    int *g = group(motorGroup);
    move(&g[0], x, mode), move(&g[1], y, mode), move(&g[2], z, mode);
    logCall("MoveMotorAllAxes(%d, %d, %d, %d, %d, %d)", motorGroup, x, y, z, mode, waitState);
    return 0;
}

int GetMotorPosition(short motorGroup, short motor)
{
    logCall("GetMotorPosition(%d, %d)", motorGroup, motor);
    return group(motorGroup)[axis(motor)];
}

int GetMotorPositionAllAxes(short motorGroup, int *x, int *y, int *z)
{
    int *g = group(motorGroup);
    *x = g[0], *y = g[1], *z = g[2];
    logCall("GetMotorPositionAllAxes(%d)", motorGroup);
    return 0;
}

int HomeMotor(short motorGroup, short motor)
{
    group(motorGroup)[axis(motor)] = 0;
    logCall("HomeMotor(%d, %d)", motorGroup, motor);
    return 0;
}

int HomeMotorAllAxes(short motorGroup)
{
    int *g = group(motorGroup);
    g[0] = g[1] = g[2] = 0;
    logCall("HomeMotorAllAxes(%d)", motorGroup);
    return 0;
}

int HomeMotorBackoff(short motorGroup)
{
    logCall("HomeMotorBackoff(%d)", motorGroup);
    return 0;
}

int HomeMotorSpeed(short motorGroup, unsigned char speed)
{
    logCall("HomeMotorSpeed(%d, %d)", motorGroup, speed);
    return 0;
}

int SetShutterPulseGenerationCircuitry(int circuitState)
{
    logCall("SetShutterPulseGenerationCircuitry(%d)", circuitState);
    return 0;
}

int SetShutterState(short shutterNumber, int shutterState)
{
    logCall("SetShutterState(%d, %d)", shutterNumber, shutterState);
    return 0;
}

int SetShutterPulseDuration(short shutterNumber, short duration)
{
    logCall("SetShutterPulseDuration(%d, %d)", shutterNumber, duration);
    return 0;
}

int EnableDACs(void)
{
    logCall("EnableDACs()");
    return 0;
}

int TriStateDACs(void)
{
    logCall("TriStateDACs()");
    return 0;
}

int SetDACOutput(short dacNumber, short dacValue)
{
    logCall("SetDACOutput(%d, %d)", dacNumber, dacValue);
    return 0;
}

int ReadDigitalInputs(short *digitalInputs)
{
    *digitalInputs = input("SERIALMOTORBOX_DIGITAL_INPUTS", 0);
    logCall("ReadDigitalInputs() = %d", *digitalInputs);
    return 0;
}

int ReadKnobBoxSwitches(short *switches)
{
    *switches = input("SERIALMOTORBOX_KNOB_SWITCHES", 255);
    logCall("ReadKnobBoxSwitches() = %d", *switches);
    return 0;
}

int SetDigitalOutputs(short outputs)
{
    logCall("SetDigitalOutputs(%d)", outputs);
    return 0;
}
