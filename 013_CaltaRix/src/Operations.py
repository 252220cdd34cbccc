def addition(a, b):
    return a + b


def soustraction(a, b):
    return a - b
